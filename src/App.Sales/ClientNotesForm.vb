' Declares a form, derived from CapaUtil.FormBaseVisualConPie, that keeps ticket strings, a
' printed flag and a printer row as private state.
Imports System.Windows.Forms

Imports CapaDatos
Imports CapaDatos.DsVentas

Imports Infragistics.Win.UltraWinGrid

Imports CapaUtil
Imports Perifericos

Public Class ClientNotesForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Windows Form Designer generated code "

    Private ticketDocument As String
    Private ticketText As String

    ''' <summary>
    ''' Starts as False, the Visual Basic default for Boolean fields.
    ''' </summary>
    Private ticketPrinted As Boolean
    Private printerRow As CapaDatos.DsImpresoras.ImpresorasRow

#End Region
End Class
