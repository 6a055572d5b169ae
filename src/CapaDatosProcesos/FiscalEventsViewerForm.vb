' Declares the private state of a partial form built on CapaUtil.FormBaseVisual: a tax event
' registry table, one of its rows, two strings and a flag.
Imports Infragistics.Win.UltraWinGrid
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaDatos.DsControlFiscalCore
Imports ControlFiscal
Imports CapaUtil.CMDatos
Imports CapaUtil.CMFormulario
Imports CapaUtil.CMUtilidades.CMUtilidades
Imports CapaUtil.CMSuperGridEx

Partial Public Class FiscalEventsViewerForm
    Inherits CapaUtil.FormBaseVisual


    ''' <summary>
    ''' Has no initializer, so it is Nothing until assigned.
    ''' </summary>
    Private taxEventTable As CFCoreTaxEventRegistryDataTable
    Private filterValue As String


#Region " DATOS DEL FORMULARIO "

    Private currentRow As CFCoreTaxEventRegistryRow
    Private lastValue As String
    ''' <summary>
    ''' Starts as False, the Boolean default.
    ''' </summary>
    Private isLoaded As Boolean


#End Region

End Class
