' Declares the FormConfigPGCCompras class, with no members defined here.
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos
Imports CapaUtil

Public Class FormConfigPGCCompras

End Class
