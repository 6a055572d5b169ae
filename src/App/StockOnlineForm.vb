' Declares a form class that derives all shown behaviour from FormBaseVisualConPie and adds one
' private zClsFoco field.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaDatos_Comunicaciones
Imports CapaRecursos


Public Class StockOnlineForm
  Inherits FormBaseVisualConPie

  Private foco As zClsFoco

End Class
