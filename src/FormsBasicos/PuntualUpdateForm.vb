Imports CapaUtil

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Partial Public Class PuntualUpdateForm
End Class
