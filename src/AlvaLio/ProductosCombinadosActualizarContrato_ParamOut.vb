' Carries back the result of a contract update as a single validation error message string.
Imports System

Public Class ProductosCombinadosActualizarContrato_ParamOut

    Private _MensajeErrorValidacion As String
    Public Property MensajeErrorValidacion() As String
        Get
            Return _MensajeErrorValidacion
        End Get
        Set(ByVal value As String)
            _MensajeErrorValidacion = value
        End Set
    End Property

End Class
