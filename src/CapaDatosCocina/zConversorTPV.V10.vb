' Holds the version 10 conversion hooks; neither registers tables nor edits rows during
' conversion.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam10(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform10(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function


End Class
