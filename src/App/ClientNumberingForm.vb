' Keeps this form part's private state: two untyped data tables, a typed numbering table with one
' current row, two Boolean flags, and helper objects.
Imports CapaUtil
Imports CapaDatos

Partial Public Class ClientNumberingForm
    Inherits FormBaseVisualConPie

    Private focusHelper As zClsFoco
    Private allowedTable As DataTable
    Private blockedTable As DataTable
    Private numberingTable As DsNumeracionClientes.Numeracion_ClientesDataTable
    Private currentRow As DsNumeracionClientes.Numeracion_ClientesRow
    Private isLoading As Boolean
    Private hasChanges As Boolean
    Private keyboardForm As zFormTeclado

End Class
