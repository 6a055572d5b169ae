' Holds the form's state: a grid column key, a focus helper, edition tables grouped by a decimal
' key, a seasons table and an event-bound table of manual label rows.
Imports CapaUtil.Utilidades
Imports FormsBasicos.bAyudaControlesForms
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos_Stocks
Imports Infragistics.Win.UltraWinGrid
Imports ReportUtilCRXI.ReportUtil
Imports Traducs
Imports CapaDatosProcesos
Imports CapaRecursos
Imports CapaDatos_Comunicaciones

''' <summary>
''' Formulario de TyC utilizado desde el formulario de Emisión de Etiquetas
''' </summary>
''' <remarks></remarks>
Public Class ManualLabelSelectionForm

    Private Const COL_CANT_1 As String = "CambioUds"

    ''' <summary>
    ''' Being ReadOnly, it can only be assigned here or in a constructor.
    ''' </summary>
    Private ReadOnly zFoco As zClsFoco

    ''' <summary>
    ''' Each decimal key maps to its own edition table.
    ''' </summary>
    Dim datos_edicion As Dictionary(Of Decimal, CapaDatos_Stocks.DsTyC.DTEdicionDataTable)
    Dim dtTemporadas As CapaDatos.DsTemporadas.TemporadasDataTable

    ''' <summary>
    ''' Declared WithEvents so Handles clauses follow whichever table is assigned here.
    ''' </summary>
    Private WithEvents EtiquetasManualTYCAuxDataTable As CapaDatos_Stocks.DsTyC.EtiquetasManualTYCAuxDataTable

End Class
