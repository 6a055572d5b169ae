' Holds the version 4 hooks; both are empty, so the dispatcher's call changes nothing here.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam04(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform04(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

End Class
