Imports CapaUtil.Utilidades
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatosProcesos

''' <summary>
''' Both partial parts name FormBaseVisual as base; changing only one breaks the build.
''' </summary>
Public Class FabricacionLabelsForm

    Inherits CapaUtil.FormBaseVisual
    'Declaracion que controla el foco del formulario
    Private Foco As CapaUtil.zClsFoco

#Region "Variables de Formulario"

    'Variable para la cabecera de las fabricaciones
    Dim rowFabricacion_Cabecera As CapaDatos_Stocks.DsFabricacion.Fabricacion_CabeceraRow

#End Region
End Class
