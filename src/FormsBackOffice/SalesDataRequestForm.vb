' Declares a form class that takes all its behavior from CapaUtil.FormBaseVisualConPie and adds
' only two private fields, a Boolean starting False and a CapaUtil.zClsFoco reference.
Imports CapaUtil
Imports CapaUtil.Utilidades
Imports CapaRecursos
Imports CapaRecursos.Constantes
Imports CapaRecursos.Mensajes.Util
Imports System.Drawing.Printing
Imports Syncfusion.Grouping
Imports Infragistics.Win.UltraWinGrid
Imports FormsBasicos

Public Class SalesDataRequestForm
    Inherits CapaUtil.FormBaseVisualConPie
#Region "Declaraciones"
    Private estado As Boolean = False
    Private foco As CapaUtil.zClsFoco
#End Region

End Class
