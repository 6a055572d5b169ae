Imports System.Text.Json
Imports System.Text.Json.Serialization
Imports CapaDatosProcesos.PayTef
Imports CapaDatosProcesos.PayTef.Serializables
Imports CapaUtil

Namespace Gestores_Respuestas_PasarelasPago

#Region "Enumerados"

    ''' <summary>
    ''' Define los estados en los que se pueden encontrar una transacción de una pasarela de pago.
    ''' </summary>
    Public Enum EstadoOperacion
        ''' <summary>
        ''' Estado Desconocido.
        ''' </summary>
        Desconocido = -2
        ''' <summary>
        ''' The explicit numbers are part of this enum's meaning, so renumbering changes what any
        ''' integer already held for a state stands for. This value sits between Desconocido (-2)
        ''' and Valida (0).
        ''' </summary>
        IxverenndoEnTPV = -1
        ''' <summary>
        ''' La transacción ha sido valida.
        ''' </summary>
        Valida = 0
        ''' <summary>
        ''' La transacción ha sido denegada.
        ''' </summary>
        Denegada = 1
        ''' <summary>
        ''' La peticion esta en breve en espera de confirmación.
        ''' </summary>
        EnProceso = 2
        ''' <summary>
        ''' La transacción ha expirado.
        ''' </summary>
        Expirada = 3
        ''' <summary>
        ''' Requiere validación manual.
        ''' </summary>
        RequiereValidacionManual = 4
    End Enum

#End Region


End Namespace
