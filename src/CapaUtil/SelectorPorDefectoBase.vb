''' <summary>
''' Keeps one shared subclass instance, registered by InitSelectorPorDefecto, and has it build a new
''' selector on each DameSelectorPorDefecto call; calling Dame before Init raises a
''' NullReferenceException.
''' </summary>
Public MustInherit Class SelectorPorDefectoBase
    Private Shared shSelectorDefecto As SelectorPorDefectoBase

    Public MustOverride Function CrearSelectorPorDefecto() As ISelectorBuscador(Of DataTable, DataRow)

    Public Shared Sub InitSelectorPorDefecto(ByVal s As SelectorPorDefectoBase)
        shSelectorDefecto = s
    End Sub

    Public Shared Function DameSelectorPorDefecto() As ISelectorBuscador(Of DataTable, DataRow)
        Return shSelectorDefecto.CrearSelectorPorDefecto()
    End Function
End Class
