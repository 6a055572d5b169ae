Imports System.Data.SqlClient
Imports CapaUtil

''' <summary>
''' Terminal groups of the listings (Grupos_De_Terminales_Cabecera and _Lineas): the condition on
''' the terminals of a range of groups, and the description of one group.
''' </summary>
Public Class GroupFilterBuilder

    ''' <summary>
    ''' "(Prefijo+Terminal = n OR ...)" over the terminals of the groups GrupoInicial to GrupoFinal;
    ''' "()" when those groups hold no terminal.
    ''' </summary>
    Public Shared Function ObtenerFiltroGrupoTerminales(ByVal GrupoInicial As Decimal, ByVal GrupoFinal As Decimal, ByVal Prefijo As String) As String
        Dim Lineas As New DataTable
        Using Adaptador As New zTableAdapter
            Adaptador.FillConParametros(Lineas, "DISTINCT Terminal", "Grupos_De_Terminales_Lineas", "Codigo >= @GrupoInicial AND Codigo <= @GrupoFinal AND Terminal IS NOT NULL",
                                        New List(Of SqlParameter) From {New SqlParameter("@GrupoInicial", GrupoInicial), New SqlParameter("@GrupoFinal", GrupoFinal)}, "Terminal")
        End Using
        Dim Condiciones As New List(Of String)
        For Each Fila As DataRow In Lineas.Rows
            Condiciones.Add(String.Format("{0}Terminal = {1}", Prefijo, CLng(Fila("Terminal"))))
        Next
        Return "(" & String.Join(" OR ", Condiciones) & ")"
    End Function

    ''' <summary>
    ''' The description of the group, or "" when no group has that code.
    ''' </summary>
    Public Shared Function DescripcionGrupo(ByVal Grupo As Decimal) As String
        Dim Cabecera As New DataTable
        Using Adaptador As New zTableAdapter
            Adaptador.FillConParametros(Cabecera, "Descripcion", "Grupos_De_Terminales_Cabecera", "Codigo = @Codigo",
                                        New List(Of SqlParameter) From {New SqlParameter("@Codigo", Grupo)})
        End Using
        If Cabecera.Rows.Count = 0 OrElse IsDBNull(Cabecera.Rows(0)(0)) Then Return ""
        Return CStr(Cabecera.Rows(0)(0))
    End Function

End Class
