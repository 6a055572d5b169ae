' Defines an operation that carries a list column definition, a DataTable and a line column name.
Namespace UseHermes
Public Class ClsSolOp_DataTable_AsociarSublineas
    Inherits ClsSolOperacion

    Public DefinCol As ClsSolResource.Lista
    Public DT As DataTable
    Public ColumnaLinea As String
End Class
End Namespace
