' Holds the form's private state: a console process field wired for event handling, and two row
' colors.
Imports CapaRecursos
Imports CapaUtil
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaUtil.BaseDatos
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil.EntornoApp

Partial Public Class CashConsoleForm : Inherits FormBaseVisualConPie

#Region " Variables privadas de la clase "
    ''' <summary>
    ''' WithEvents lets methods in this class bind to this object's events through Handles clauses.
    ''' </summary>
    Private WithEvents consoleProcess As CashConsole

    Private normalRowColor As Drawing.Color
    Private alternateRowColor As Drawing.Color

#End Region

End Class
