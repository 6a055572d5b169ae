''' <summary>
''' Implements the notifier interface with members that do nothing. Subscribing, unsubscribing and
''' every EmitirNotificacion overload return without any effect, and ErrorEnEnvio is never raised
''' here. It can therefore be supplied wherever an ISuscriptorNotificador is required but no
''' notifications should actually be sent or received.
''' </summary>
Public Class SuscriptorNeutro
    Implements ISuscriptorNotificador

    Public Event ErrorEnEnvio() Implements ISuscriptorNotificador.ErrorEnEnvio

    Public Sub Suscribir(suscriptor As IReceptorNotificaciones) Implements ISuscriptorNotificador.Suscribir

    End Sub

    Public Sub DesSuscribir(suscriptor As IReceptorNotificaciones) Implements ISuscriptorNotificador.DesSuscribir

    End Sub

    Public Sub EmitirNotificacion(suscriptor As IReceptorNotificaciones, ValoresNotificacion() As String) Implements ISuscriptorNotificador.EmitirNotificacion

    End Sub

    Public Sub EmitirNotificacion(suscriptor As IReceptorNotificaciones, ValorNotificacion As String) Implements ISuscriptorNotificador.EmitirNotificacion

    End Sub

    Public Sub EmitirNotificacion(suscriptor As IReceptorNotificaciones) Implements ISuscriptorNotificador.EmitirNotificacion

    End Sub

End Class
