Imports CapaUtil
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos

Partial Public Class FormTerminalesImpAux

End Class
