' Declares the CommandLayoutForm class with no members of its own.
Imports CapaDatos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid

Public Class CommandLayoutForm

End Class
