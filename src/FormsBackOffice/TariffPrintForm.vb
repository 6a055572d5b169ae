' Declares the class, whose only state is one zClsFoco field; Option Strict Off permits late
' binding.
Option Strict Off
Option Explicit On
Imports CapaDatos
Imports CapaUtil
Imports CapaDatos_Gestion
Imports CapaDatosProcesos
Imports CapaDatos_Stocks
Imports ReportUtilCRXI
Imports Infragistics.Win.UltraWinGrid

Public Class TariffPrintForm
    Private focusManager As zClsFoco
End Class
