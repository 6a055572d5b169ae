' Holds the version 7 hooks; neither registers tables nor edits rows when the dispatcher calls
' them.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub zParam07(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform07(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function
End Class
