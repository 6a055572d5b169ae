' Form derived from FormBaseVisualConPie that holds a zClsFoco instance and an integer IdBono.
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaUtil
Imports CapaRecursos
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient

Public Class SoldBondsDraftForm
    Inherits CapaUtil.FormBaseVisualConPie
    ''' <summary>
    ''' WithEvents lets methods of this form handle this object's events through Handles clauses.
    ''' </summary>
    Private WithEvents FocoBotones As CapaUtil.zClsFoco
    Private IdBono As Integer

End Class
