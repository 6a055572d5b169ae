' Declares a form built on FormBaseVisualConPie whose own state is only a Boolean flag and a
' zClsFoco instance.
Imports CapaUtil
Imports CapaDatos_Stocks
Imports ReportUtilCRXI

Imports Infragistics.Win.UltraWinGrid
Imports CapaRecursos
Imports Infragistics.Win
Imports CapaDatos
Imports System.Data.SqlClient

Public Class PedidoCentralFabricacionForm
    Inherits FormBaseVisualConPie

#Region "Declaraciones - Dimensiones"
    Dim eventoFoco As Boolean = False

    ''' <summary>
    ''' A new zClsFoco is created for each form instance as its fields initialize.
    ''' </summary>
    Dim hBusq As New zClsFoco
#End Region

End Class
