' Declares a class with only a boolean flag and a typed DsComandas data table field.
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos

Public Class SupplementSelectionForm
    Dim selectionFlag As Boolean
    Private supplementsTable As DsComandas.Comandas_SuplementosDataTable

End Class
