Imports CapaUtil

''' <summary>
''' Names the locals (shops or premises) that group terminals, from the Locales table.
''' </summary>
Public Module LocalNameResolver

    ''' <summary>
    ''' The description of a local; an empty string when the code is not in Locales.
    ''' </summary>
    Public Function ObtenerDescripcionLocal(ByVal Codigo As Decimal) As String
        Dim Locales As New DataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Locales, "Descripcion", "Locales", "Codigo = @Codigo", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})
        End Using
        If Locales.Rows.Count = 0 OrElse IsDBNull(Locales.Rows(0)(0)) Then Return ""
        Return CStr(Locales.Rows(0)(0))
    End Function

End Module
