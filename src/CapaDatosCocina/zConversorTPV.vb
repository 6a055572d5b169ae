' Routes each version number of a step-by-step data conversion to its own pair of hooks. The
' parameter hook registers the tables that version touches, and the transform hook edits the rows
' of a table handed to it. These Overrides of CapaUtil's Conversion also provide settings shared
' by all versions (ParametrosGlobales) and the target table layout (DameEstructura).
' PostProcesoBaseDatos runs SQL on the database when the starting version is below 22. Both Select
' blocks must list the same versions, because a parameter hook registers the tables that only its
' matching transform acts on.
Partial Public Class zConversorTPV
    Inherits CapaUtil.zClsAplicacion.Conversion

    ''' <summary>
    ''' Registers ConfiguracionMonitor so that ZTransform39 receives that table.
    ''' </summary>
    Private Sub ZParam39(ByVal C As CapaUtil.zClsAplicacion.Conversion)
        C.AddTransform("ConfiguracionMonitor", False)
    End Sub
    ''' <summary>
    ''' Overwrites both background colours on every ConfiguracionMonitor row, whatever was stored
    ''' before.
    ''' </summary>
    Private Function ZTransform39(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
        If sTabla = "ConfiguracionMonitor" Then
            For Each dr As DataRow In DT.Select
                ' ToOle packs the colour as R + G*256 + B*65536. For (255,255,192) that gives 255
                ' + 65280 + 12582912 = 12648447. The second line's (255,255,128) gives 8454143.
                C.ItemInteger(dr, "ColorFondoComanda") = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.FromArgb(255, 255, 192))
                C.ItemInteger(dr, "ColorFondoResumen") = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.FromArgb(255, 255, 128))
            Next
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Versions 35 and 39 do the same thing. A conversion passing through both writes the same two
    ''' colours twice, and the result is unchanged.
    ''' </summary>
    Private Sub ZParam35(ByVal C As CapaUtil.zClsAplicacion.Conversion)
        C.AddTransform("ConfiguracionMonitor", False)
    End Sub
    Private Function ZTransform35(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
        If sTabla = "ConfiguracionMonitor" Then
            For Each dr As DataRow In DT.Select
                C.ItemInteger(dr, "ColorFondoComanda") = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.FromArgb(255, 255, 192))
                C.ItemInteger(dr, "ColorFondoResumen") = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.FromArgb(255, 255, 128))
            Next
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The version 5 hooks live here rather than in a file of their own; both do nothing.
    ''' </summary>
    Private Sub zParam05(ByVal C As CapaUtil.zClsAplicacion.Conversion)

    End Sub
    Private Function zTransform05(ByVal C As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Only the versions listed below have a transform. Any other version, such as 1, 28 to 34, 36
    ''' to 38 or above 39, falls to Case Else and yields Nothing without touching DT.
    ''' </summary>
    Public Overrides Function TransformacionesDeVersion(ByVal OC As CapaUtil.zClsAplicacion.Conversion, sTabla As String, DT As DataTable, Version As Integer) As String
        Dim Resultado As String
        Select Case Version
            Case 2
                Resultado = zTransform02(OC, sTabla, DT)
            Case 3
                Resultado = zTransform03(OC, sTabla, DT)
            Case 4
                Resultado = zTransform04(OC, sTabla, DT)
            Case 5
                Resultado = zTransform05(OC, sTabla, DT)
            Case 6
                Resultado = zTransform06(OC, sTabla, DT)
            Case 7
                Resultado = zTransform07(OC, sTabla, DT)
            Case 8
                Resultado = zTransform08(OC, sTabla, DT)
            Case 9
                Resultado = zTransform09(OC, sTabla, DT)
            Case 10
                Resultado = zTransform10(OC, sTabla, DT)
            Case 11
                Resultado = zTransform11(OC, sTabla, DT)
            Case 12
                Resultado = zTransform12(OC, sTabla, DT)
            Case 13
                Resultado = zTransform13(OC, sTabla, DT)
            Case 14
                Resultado = zTransform14(OC, sTabla, DT)
            Case 15
                Resultado = zTransform15(OC, sTabla, DT)
            Case 16
                Resultado = zTransform16(OC, sTabla, DT)
            Case 17
                Resultado = zTransform17(OC, sTabla, DT)
            Case 18
                Resultado = zTransform18(OC, sTabla, DT)
            Case 19
                ' The version 19 hook takes none of the arguments, so OC, sTabla and DT go unused
                ' for this version.
                Resultado = ZTransform19()
            Case 20
                Resultado = zTransform20(OC, sTabla, DT)
            Case 21
                Resultado = zTransform21(OC, sTabla, DT)
            Case 22
                Resultado = zTransform22(OC, sTabla, DT)
            Case 23
                Resultado = zTransform23(OC, sTabla, DT)
            Case 24
                Resultado = zTransform24(OC, sTabla, DT)
            Case 25
                Resultado = zTransform25(OC, sTabla, DT)
            Case 26
                Resultado = ZTransform26(OC, sTabla, DT)
            Case 27
                Resultado = zTransform27(OC, sTabla, DT)
            Case 35
                Resultado = ZTransform35(OC, sTabla, DT)
            Case 39
                Resultado = ZTransform39(OC, sTabla, DT)
            Case Else
                Resultado = Nothing
        End Select
        Return Resultado
    End Function

    ''' <summary>
    ''' These cases must mirror those in TransformacionesDeVersion, so add a new version to both. A
    ''' version that is not listed registers nothing and is silently ignored.
    ''' </summary>
    Public Overrides Sub ParametrosDeVersion(ByVal OC As CapaUtil.zClsAplicacion.Conversion, Version As Integer)
        Select Case Version
            Case 2
                zParam02(OC)
            Case 3
                zParam03(OC)
            Case 4
                zParam04(OC)
            Case 5
                zParam05(OC)
            Case 6
                zParam06(OC)
            Case 7
                zParam07(OC)
            Case 8
                zParam08(OC)
            Case 9
                zParam09(OC)
            Case 10
                zParam10(OC)
            Case 11
                zParam11(OC)
            Case 12
                zParam12(OC)
            Case 13
                zParam13(OC)
            Case 14
                zParam14(OC)
            Case 15
                zParam15(OC)
            Case 16
                zParam16(OC)
            Case 17
                zParam17(OC)
            Case 18
                zParam18(OC)
            Case 19
                ZParam19()
            Case 20
                zParam20(OC)
            Case 21
                zParam21(OC)
            Case 22
                zParam22(OC)
            Case 23
                zParam23(OC)
            Case 24
                zParam24(OC)
            Case 25
                zParam25(OC)
            Case 26
                ZParam26(OC)
            Case 27
                zParam27(OC)
            Case 35
                ZParam35(OC)
            Case 39
                ZParam39(OC)
        End Select
    End Sub

    ''' <summary>
    ''' Vfin is not consulted. Example: converting from 20 to 27 runs the version 22 SQL, while
    ''' starting at 22 or later skips it. The update therefore runs once, only for databases older
    ''' than 22.
    ''' </summary>
    Public Overrides Sub PostProcesoBaseDatos(ByVal C As CapaUtil.zClsAplicacion.ConexBdp, iConv As Integer, Vini As Integer, Vfin As Integer)
        If Vini < 22 Then
            zPostProcesoBaseDatos_V22(C, iConv)
        End If
    End Sub

    ''' <summary>
    ''' Adds the ComandaNiveles/NivelPlatos restriction for the conversion as a whole, not for any
    ''' one version.
    ''' </summary>
    Public Overrides Sub ParametrosGlobales(ByVal OC As CapaUtil.zClsAplicacion.Conversion)
        OC.AddRestric("ComandaNiveles", "NivelPlatos")
    End Sub

    ''' <summary>
    ''' Replaces the caller's CD with the layout from zEstructuraBD; AgregarTodas does not change
    ''' the result.
    ''' </summary>
    Public Overrides Sub DameEstructura(ByRef CD As CapaUtil.ConjuntoTablas, AgregarTodas As Boolean)
        CD = zEstructuraBD.DameInfoConjuntoTablas()
    End Sub
End Class
