''' <summary>
''' Keeps three private per-instance fields: a mode from a nested two-value enumeration, a Boolean
''' flag and a string.
''' </summary>
Public Class WardrobeForm

#Region "Declaraciones"
    ''' <summary>
    ''' Starts as Normal, because an unassigned enum field takes the value 0.
    ''' </summary>
    Private _Estado As WardrobeMode    'Estado del Formulario
    ''' <summary>
    ''' Starts as False until something assigns it.
    ''' </summary>
    Private _Bandera As Boolean
#End Region

#Region "Propiedades"

#End Region


#Region "EVENTOS DEL FORMULARIO"

#End Region

#Region "Cargas"

#End Region

#Region "Habilitaciones"

#End Region

#Region "FUNCIONALIDAD FORMULARIO"

#End Region

#Region "Metodos LLamada Tactil"

#End Region

#Region "Otras Pantallas"

#End Region

#Region "Consulta Web"

#End Region

#Region "Eventos de Validación"

#End Region

#Region "METODOS DE GRABACIÓN DE DATOS"

#End Region

#Region "METODOS DE CONSULTA DE DATOS"

#End Region

#Region "FUNCIONES"

#End Region

#Region "Modificar Prop del Formulario"

#End Region

#Region "Funciones Privadas del Formulario"

#End Region

    ''' <summary>
    ''' Starts as Nothing, not an empty string.
    ''' </summary>
    Private _PorDefecto As String

#Region "PERIFERICOS"

#End Region

    ''' <summary>
    ''' Backed by Short. Normal is 0, so it is the default for any unassigned WardrobeMode field.
    ''' </summary>
    Private Enum WardrobeMode As Short
        Normal = 0
        Alternate = 1
    End Enum

End Class
