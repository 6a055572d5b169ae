''' <summary>
''' Keeps a decimal, an UltraGrid row, a table adapter and a DataTable as private state.
''' </summary>
Public Class AllergyDisplayForm
    Private selectedValue As Decimal
    Private activeRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private dataAdapter As CapaUtil.zTableAdapter
    Private dataTable As DataTable

End Class
