Imports System.Data.SqlClient
Imports CapaUtil

''' <summary>
''' Maintenance of a department (Departamentos) with, when asked for, its vending languages as
''' line table 1 (Departamentos_Idiomas_Vending); and the Shared lookup of a department's name.
''' </summary>
Public Class DepartmentLookup
    Inherits CapaUtil.zMantenimiento

    Public CurrentRow As CapaDatos.DsDepartamentos.DepartamentosRow

    ''' <summary>
    ''' ConIdiomasVending links Departamentos_Idiomas_Vending as Lin(1). The second flag is the
    ''' callers' and links nothing: DsDepartamentos holds no other line table.
    ''' </summary>
    Public Sub New(ByVal ConIdiomasVending As Boolean, ByVal ConOtrasLineas As Boolean)
        MyBase.New(0)
        Dim Datos As New CapaDatos.DsDepartamentos
        EnlaceCabecera(Datos.Departamentos)
        If ConIdiomasVending Then EnlaceLineas(1, Datos.Departamentos_Idiomas_Vending)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        CurrentRow = CType(dr, CapaDatos.DsDepartamentos.DepartamentosRow)
    End Sub

    ''' <summary>
    ''' The description of the department, or "" when none has that code. SinAviso is the
    ''' callers' flag; this lookup shows no message either way.
    ''' </summary>
    Public Shared Function ObtenerDescripcion(ByVal Codigo As Decimal, ByVal SinAviso As Boolean) As String
        Dim Tabla As New DataTable
        Using Adaptador As New zTableAdapter
            Adaptador.FillConParametros(Tabla, "Descripcion", "Departamentos", "Codigo = @Codigo",
                                        New List(Of SqlParameter) From {New SqlParameter("@Codigo", Codigo)})
        End Using
        If Tabla.Rows.Count = 0 OrElse IsDBNull(Tabla.Rows(0)(0)) Then Return ""
        Return CStr(Tabla.Rows(0)(0))
    End Function

End Class
