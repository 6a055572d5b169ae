#Region "Imports"
Imports CapaUtil.Utilidades
Imports CapaDatos
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
#End Region

Partial Public Class ModificarControlPresenciaForm
#Region "Variables"
    Private Foco As CapaUtil.zClsFoco
    ''' <summary>
    ''' Declared WithEvents, so Handles clauses can react to this table's events, and assigning a
    ''' different table moves those handlers to it.
    ''' </summary>
    Private WithEvents TablaModificar As DsControlPresencia.Modificar_controlPresenciaDataTable
    Private ValorDecimal As Decimal
    Private ValorTexto As String
#End Region

End Class
