' Factory that supplies the default TPV search selector, after first storing the
' keyboard-visibility and search-option defaults it is given.
Imports CapaRecursos
Public Class ClsSelectorBuscadorPorDefectoTPV
    Inherits SelectorPorDefectoBase


    ''' <summary>
    ''' Stores the defaults before any selector is created.
    ''' </summary>
    Public Sub New(TecladoVisiblePorDefecto As Boolean, OpcionBuscadorPordefecto As Integer)
        SelectorBuscador_zFormBuscador.OpcionBuscador = OpcionBuscadorPordefecto
        SelectorBuscador_zFormBuscador.BuscadorConTeclado = TecladoVisiblePorDefecto
    End Sub

    Public Overrides Function CrearSelectorPorDefecto() As ISelectorBuscador(Of DataTable, DataRow)
        Return New SelectorBuscador_zFormBuscador
    End Function

End Class
