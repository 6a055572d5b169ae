' Holds private state fields for a partial form that derives from CapaUtil.FormBaseVisualConPie.
Imports CapaUtil.ModTiposTpv

Partial Public Class UtilitiesForm
    Inherits CapaUtil.FormBaseVisualConPie


#Region "Declaraciones"

    ''' <summary>
    ''' Shadows hides any inherited member with this name, so code in this class reaches this field
    ''' instead.
    ''' </summary>
    Private Shadows FuncionSeleccionada As CapaUtil.ModTiposTpv.FuncionesTpv
    Private PulsadaTeclaMas As Boolean
    Private _EnProcesoBloqueoCaja As Boolean
    Private _EstoyPulsando As Boolean
    Private EsAdministrativo As Boolean


#End Region


End Class
