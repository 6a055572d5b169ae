''' <summary>
''' Base for the design selectors. Subclasses supply the default mask dictionary, and DameDisenyos
''' builds it once and keeps it in mDicMaskXenumMask for later calls.
''' </summary>
Public MustInherit Class SelectorDisenyosBase
    Dim mDicMaskXenumMask As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)

    Public Sub New()
        CrearDisenyosPorDefecto()
    End Sub
    Public Function DameDisenyos() As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)
        ' Later calls return this same dictionary instance.
        If mDicMaskXenumMask Is Nothing Then
            mDicMaskXenumMask = CrearDisenyosPorDefecto()
        End If
        Return mDicMaskXenumMask
    End Function
    Protected MustOverride Function CrearDisenyosPorDefecto() As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)
End Class
