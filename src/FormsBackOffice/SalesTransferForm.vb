Imports CapaUtil
Imports CapaRecursos
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports CapaDatos_Stocks
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaDatos_Comunicaciones
Imports Etiquetas
Imports Traducs

Partial Public Class SalesTransferForm

End Class
