' Defines a form class deriving from CapaUtil.FormBaseVisualConPie; the only member it adds is one
' private field.
Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil
Imports FormsBasicos
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport

Public Class ClientExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private focusManager As CapaUtil.zClsFoco

End Class
