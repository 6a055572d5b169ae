' Declares the private fields shared across this partial form class, which builds on
' FormBaseVisualConPie.
Imports CapaDatosProcesos
Imports CapaDatos_Gestion
Imports CapaDatosProcesos.clsVentas
Imports CapaPresentacion.FormBusqueda
Imports CapaNegocio = CapaDatosProcesos
Imports CapaUtil
Imports x = CapaConstantes.Constantes
Imports CapaDatosProcesos.clsGestiones

Partial Public Class PendingShipmentForm
    Inherits FormBaseVisualConPie
#Region "Declaraciones"
    ''' <summary>
    ''' WithEvents lets this class's Handles clauses catch this object's events whenever the field
    ''' holds an instance.
    ''' </summary>
    Private WithEvents FocusManager As zClsFoco
    Private XFlagCargaInicialFormulario As Boolean            'Bandera de Posicionamiento Inicial en el formulario
    ''' <summary>
    ''' ReadOnly means it can only be assigned in a constructor.
    ''' </summary>
    Private ReadOnly FormTeclado As zFormTeclado           'clase de teclado
#End Region

End Class
