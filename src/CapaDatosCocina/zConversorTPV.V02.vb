' Holds the version 2 conversion hooks; both are empty, so version 2 changes no data.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam02(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform02(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

End Class
