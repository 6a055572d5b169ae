' Holds the conversion hooks for versions 20 through 26. Version 26 marks ComandasLineas rows
' whose Anulado is true with EstadoLinea 10. The version 22 database post-process then sets
' EstadoLinea from Pasado for every row not already at 10. The hooks for versions 20, 21, 23, 24
' and 25 are empty. Version 22 acts only through the SQL post-process, not through row transforms.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    Private Sub ZParam26(ByVal C As CapaUtil.zClsAplicacion.Conversion)
        ' Registers ComandasLineas with the conversion, which is the only table ZTransform26 acts
        ' on.
        C.AddTransform("ComandasLineas", False)
    End Sub
    Private Function ZTransform26(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
        If sTabla = "ComandasLineas" Then
            ' Select with no filter returns every row of the table. The function has no Return
            ' statement, so it yields Nothing.
            For Each dr As DataRow In DT.Select
                ' ItemBoolean is given False as its third argument; only rows that read True are
                ' changed.
                If C.ItemBoolean(dr, "Anulado", False) Then
                    C.ItemInteger(dr, "EstadoLinea") = 10
                End If
            Next
        End If
    End Function


    Private Sub zParam25(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform25(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function


    Private Sub zParam24(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform24(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

    Private Sub zParam23(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform23(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

    Private Sub zParam22(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform22(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function
    ''' <summary>
    ''' Runs plain SQL against the converted database. Rows with EstadoLinea 10 are left alone. The
    ''' null test is needed because NULL &lt;&gt; 10 is not true in SQL, so a null row would
    ''' otherwise be skipped. Example: Pasado 1 with EstadoLinea null becomes 3, Pasado 0 with
    ''' EstadoLinea 5 becomes 0, and EstadoLinea 10 stays 10.
    ''' </summary>
    Private Sub zPostProcesoBaseDatos_V22(ByVal C As CapaUtil.zClsAplicacion.ConexBdp, iConv As Int32)
        Dim TA As New CapaUtil.zTableAdapter(C, iConv)
        'Pasar los registros con pasado=0 a Estado Linea a Espera
        TA.EjecutarEscalar("update ComandasLineas set EstadoLinea = 0 where Pasado =0 and (EstadoLinea is null or EstadoLinea <> 10)")
        'Pasar los registros con pasado=1 a Estado Linea Pasado
        TA.EjecutarEscalar("update ComandasLineas set EstadoLinea = 3 where Pasado =1 and (EstadoLinea is null or EstadoLinea <> 10)")
    End Sub

    Private Sub zParam21(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform21(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function

    Private Sub zParam20(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform20(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
    End Function
End Class
