Imports CapaUtil
Imports CapaDatos.DsRapportPDF
Imports Infragistics.Win

Partial Public Class RapportEnviosPdfForm

    'Filtros de Busqueda de datos
    Private operadorFiltro As Infragistics.Win.UltraWinGrid.FilterComparisionOperator

End Class
