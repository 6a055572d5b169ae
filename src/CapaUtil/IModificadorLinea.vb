''' <summary>
''' Line-editing operations keyed by a DataRow: raise, lower, set or read its units, delete it, edit
''' its breakdown, and list which option buttons apply; the default indexer tells whether its
''' breakdown is enabled.
''' </summary>
Public Interface IModificadorLinea

    Enum enumBotonesOpciones
        UnidadesIncrementar = 1
        UnidadesDecrementar
        Edicion
        Anular
    End Enum

    Default ReadOnly Property DesgloseHabilitado(dr As DataRow) As Boolean
    Sub IncrementarUnidades(dr As DataRow)
    Sub DecrementarUnidades(dr As DataRow)
    Sub AsignarUnidades(dr As DataRow, unidades As Decimal)
    Sub BorrarLinea(dr As DataRow)
    Sub EditarDesglose(dr As DataRow)
    Function ConfigurarVisibilidad(dr As DataRow) As List(Of enumBotonesOpciones)
    Function UnidadesDeLaLinea(dr As DataRow) As Decimal

End Interface
