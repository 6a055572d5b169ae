Imports CapaDatos

''' <summary>
''' The languages the web link services translate into (Idiomas).
''' </summary>
Public Class ConfigRecord

    ''' <summary>
    ''' The languages among the given codes, in code order (an unknown code is left out). The
    ''' result's status is 0, or -1 when the read fails.
    ''' </summary>
    Public Function ObtenerIdiomas(ByVal Codigos As IEnumerable(Of Decimal)) As LanguageList
        Dim Lista As List(Of Decimal) = Codigos.Distinct().ToList()
        If Lista.Count = 0 Then Return New LanguageList(New List(Of DsIdiomas.IdiomasRow)())

        Dim Parametros As New List(Of SqlClient.SqlParameter)
        Dim Nombres As New List(Of String)
        For n As Integer = 0 To Lista.Count - 1
            Nombres.Add("@Idioma" & n)
            Parametros.Add(New SqlClient.SqlParameter("@Idioma" & n, Lista(n)))
        Next

        Dim Tabla As New DsIdiomas.IdiomasDataTable
        Dim Ta As New CapaUtil.zTableAdapter
        Ta.MostrarMensajesError = False
        Ta.FillConParametros(Tabla, "*", "Idiomas", "Codigo IN (" & String.Join(", ", Nombres) & ")", Parametros, "Codigo", True)
        If Ta.ErrorCodigo <> 0 Then Return New LanguageList(LanguageList.LanguageListKind.LanguageListKindNegativeOne)
        Return New LanguageList(Tabla.ToList())
    End Function

End Class
