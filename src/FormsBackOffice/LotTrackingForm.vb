' Declares the form class LotTrackingForm, holding a single private zClsFoco field named
' FocusHandler.
Imports CapaDatos_Stocks
Imports CapaUtil
Imports CapaUtil.Utilidades.Funciones
Imports Infragistics.Win.UltraWinGrid

Public Class LotTrackingForm

    Private FocusHandler As zClsFoco

End Class
