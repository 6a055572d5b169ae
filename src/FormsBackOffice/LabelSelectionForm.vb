' Declares private fields shared across this partial form class: a zClsFoco instance and two typed
' data tables.
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports CapaUtil.Utilidades
Imports CapaUtil.Utilidades.MiClaseComun

Partial Public Class LabelSelectionForm

    Private zFoco As zClsFoco

    ''' <summary>
    ''' WithEvents lets methods in this class handle this table's events through Handles clauses.
    ''' </summary>
    Private WithEvents DsEtiquetasCamposArticulosTYC_Procesos1 As Etiquetas.DsEti.EtiquetasCamposArticulosTYCDataTable
    Private dtTemporadas1 As CapaDatos.DsTemporadas.TemporadasDataTable

End Class
