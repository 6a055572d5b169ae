' Holds the version 8 conversion hooks; both are empty, so version 8 changes no stored data.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam08(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform08(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function
End Class
