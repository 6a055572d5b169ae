' Declares the dialog form, derived from FormBaseVisualConPie, with two private state fields.
Option Explicit On


Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil.Utilidades.Texto
Imports CapaUtil
Imports CapaDatos_Stocks

Public Class ExportPurchaseNotesDialog
    Inherits FormBaseVisualConPie

#Region " Declaraciones "

    ''' <summary>
    ''' Starts as False by default.
    ''' </summary>
    Private cargando As Boolean
    ''' <summary>
    ''' Holds Nothing until assigned.
    ''' </summary>
    Private foco As zClsFoco

#End Region

End Class
