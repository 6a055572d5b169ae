Imports CapaUtil

''' <summary>
''' Reads one cash concept of the Conceptos_Caja table by its code. After a successful Leer,
''' Registro holds it; the cash listings print its Concepto.
''' </summary>
Public Class ConceptLookup

    Public Class ConceptoCaja
        Public Codigo As Decimal
        Public Concepto As String = ""
        Public Descripcion_Apunte As String = ""
    End Class

    Public Registro As New ConceptoCaja

    Public Function Leer(ByVal Codigo As Decimal) As Boolean
        Dim Tabla As New DataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "Codigo,Concepto,Descripcion_Apunte", "Conceptos_Caja", "Codigo = @Codigo", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})
        End Using
        If Tabla.Rows.Count = 0 Then Return False
        Registro = New ConceptoCaja
        Registro.Codigo = Codigo
        If Not IsDBNull(Tabla.Rows(0)("Concepto")) Then Registro.Concepto = CStr(Tabla.Rows(0)("Concepto"))
        If Not IsDBNull(Tabla.Rows(0)("Descripcion_Apunte")) Then Registro.Descripcion_Apunte = CStr(Tabla.Rows(0)("Descripcion_Apunte"))
        Return True
    End Function

End Class
