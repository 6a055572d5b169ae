' Declares InitialBatchesForm, which holds one private field, Foco, of type CapaUtil.zClsFoco.
Imports Infragistics.Win.UltraWinGrid

Public Class InitialBatchesForm

    Private Foco As CapaUtil.zClsFoco

End Class
