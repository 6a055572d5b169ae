' Holds the version 14 conversion hooks; both are empty, so version 14 changes no data.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam14(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform14(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

End Class
