Imports CapaDatos.DsAvisosCocina
Imports CapaDatos.CDAvisosCocinaDataSetTableAdapters
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos
Imports System.Windows.Forms
Imports FormsBasicos
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos_Gestion
Imports CapaDatos_Comunicaciones

Partial Public Class KitchenNoticesForm
    Inherits CapaUtil.FormBaseVisual

#Region "Declaraciones"
    ''' <summary>
    ''' Holds an Infragistics grid row, and is Nothing until something assigns it, so any code that
    ''' reads it must check for Nothing first.
    ''' </summary>
    Private CurrentRow As UltraGridRow
    ''' <summary>
    ''' Starts as False, the default for a Boolean field.
    ''' </summary>
    Private StateFlag As Boolean
    ''' <summary>
    ''' Same table type the grid displays through NoticesBindingSource's VistaImpresorasAuxiliares
    ''' member.
    ''' </summary>
    Private PrintersTable As DsAvisosCocina.VistaImpresorasAuxiliaresDataTable
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until it is assigned.
    ''' </summary>
    Private TextValue As String

#End Region

End Class
