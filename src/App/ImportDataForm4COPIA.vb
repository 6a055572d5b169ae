#Region " Imports "
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports CapaUtil
Imports CapaRecursos
Imports Etiquetas
Imports CapaDatos
Imports Traducs
#End Region

Partial Public Class ImportDataForm4

End Class
