Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetCountArticlesCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetCountArticles, wsOutputGetCountArticles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getcount.articles"
        End Get
    End Property

    ''' <summary>
    ''' How many articles have their code between Art1 and Art2 and their sale department between
    ''' Dept1 and Dept2; a failed read answers its error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetCountArticles, pOutputParam As wsOutputGetCountArticles, pSession As CapaUtil.IBdpSocketSessionInfo)
        Dim Tabla As New DataTable
        ' Both BETWEEN ranges are inclusive and travel as SQL parameters. For example, Art1=100,
        ' Art2=200, Dept1=1, Dept2=1 counts codes 100 through 200 in department 1, and reversed
        ' bounds count nothing.
        Dim Ok As Boolean = New SessionContext().FillTable(Tabla, "COUNT(*)", "Articulos", "Codigo BETWEEN @Art1 AND @Art2 AND Cod_Depto_Venta BETWEEN @Dept1 AND @Dept2",
                                                         New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Art1", pInputParam.Art1), New SqlClient.SqlParameter("@Art2", pInputParam.Art2),
                                                                                                   New SqlClient.SqlParameter("@Dept1", pInputParam.Dept1), New SqlClient.SqlParameter("@Dept2", pInputParam.Dept2)})
        ' COUNT(*) without grouping returns exactly one row, so an empty table means the fill
        ' itself went wrong.
        If Not Ok OrElse Tabla.Rows.Count = 0 Then
            pOutputParam.ErrorMessage = "ERROR AL CONTAR LOS ARTÍCULOS"
            Exit Sub
        End If
        ' The single cell of that row is the count.
        pOutputParam.NumberItems = CInt(Tabla.Rows(0)(0))
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetCountArticles
        Return New wsOutputGetCountArticles With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
