' Declares the form's state: an event-raising zClsFoco instance, a Boolean flag and a table of
' transfer lines.
Imports System.Data.SqlClient
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc

Partial Public Class ManualTransferForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' WithEvents lets methods of this class handle this instance's events through Handles clauses.
    ''' </summary>
    Private WithEvents FocusManager As New zClsFoco
    Dim StateFlag As Boolean
    ''' <summary>
    ''' Declared without New, so it holds Nothing until a table is assigned.
    ''' </summary>
    Dim TransferLines As CapaDatos.DsTransferenciasSEPA.VistaLineasTransferenciasDataTable


End Class
