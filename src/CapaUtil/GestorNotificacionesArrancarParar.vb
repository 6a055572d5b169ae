' Turns start and stop requests into broadcast notifications and back into local events. Each of
' the two receivers holds a subscription string made from the constructor prefix plus its action's
' number. Suscribe and Dessuscribe register or remove both receivers on
' zClsAplicacion.WCF_Cliente.ClienteBroadcast, and NotificaArrancar and NotificaParar emit through
' the matching receiver. When a receiver's AccionRecibida fires, it is re-raised here as
' RealizarAccionArrancar or RealizarAccionParar.
Imports System.ComponentModel
Imports CapaRecursos

Public Class GestorNotificacionesArrancarParar

    Public Event RealizarAccionArrancar()
    Public Event RealizarAccionParar()

    Private Enum EnumAcciones
        Arrancar
        Parar
    End Enum

    ''' <summary>
    ''' WithEvents is required for the Handles clauses on RecibidaAccionArrancar and
    ''' RecibidaAccionParar to bind to these receivers; replacing the instances moves the handlers
    ''' to the new objects.
    ''' </summary>
    Private WithEvents ReceptorAccionArrancar As ReceptorAcciones
    Private WithEvents ReceptorAccionParar As ReceptorAcciones

    ''' <summary>
    ''' Instances built with the same prefix produce identical subscription strings, so they share
    ''' the same start and stop channels.
    ''' </summary>
    Public Sub New(PrefijoAcciones As String)
        ReceptorAccionArrancar = New ReceptorAcciones(PrefijoAcciones, EnumAcciones.Arrancar)
        ReceptorAccionParar = New ReceptorAcciones(PrefijoAcciones, EnumAcciones.Parar)
    End Sub

    Public Sub Suscribe()
        zClsAplicacion.WCF_Cliente.ClienteBroadcast.Suscribir(ReceptorAccionArrancar)
        zClsAplicacion.WCF_Cliente.ClienteBroadcast.Suscribir(ReceptorAccionParar)
    End Sub

    Public Sub Dessuscribe()
        zClsAplicacion.WCF_Cliente.ClienteBroadcast.DesSuscribir(ReceptorAccionArrancar)
        zClsAplicacion.WCF_Cliente.ClienteBroadcast.DesSuscribir(ReceptorAccionParar)
    End Sub

    Public Sub NotificaArrancar()
        zClsAplicacion.WCF_Cliente.ClienteBroadcast.EmitirNotificacion(ReceptorAccionArrancar)
    End Sub
    Public Sub NotificaParar()
        zClsAplicacion.WCF_Cliente.ClienteBroadcast.EmitirNotificacion(ReceptorAccionParar)
    End Sub

    Public Sub RecibidaAccionArrancar() Handles ReceptorAccionArrancar.AccionRecibida
        RaiseEvent RealizarAccionArrancar()
    End Sub

    Public Sub RecibidaAccionParar() Handles ReceptorAccionParar.AccionRecibida
        RaiseEvent RealizarAccionParar()
    End Sub

    Private Class ReceptorAcciones
        Implements IReceptorNotificaciones

        ''' <summary>
        ''' Identifies this receiver's channel to the broadcast client; it is fixed once the
        ''' constructor finishes.
        ''' </summary>
        Private mCadenaBroadcast As String
        Private mAccion As EnumAcciones
        Public Event AccionRecibida()

        Public Sub New(cadena As String, Accion As EnumAcciones)
            mAccion = Accion

            ' With prefix "Motor", Arrancar (0) gives "Motoraccion0" and Parar (1) gives
            ' "Motoraccion1".
            mCadenaBroadcast = cadena + "accion" + CInt(mAccion).ToString
        End Sub

        ReadOnly Property CadenaSuscripcion() As String Implements IReceptorNotificaciones.CadenaSuscripcion
            Get
                Return mCadenaBroadcast
            End Get
        End Property

        ReadOnly Property SubCadenaSuscripcion() As String Implements IReceptorNotificaciones.SubCadenaSuscripcion
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' The received values are ignored; any notification only signals that the action was
        ''' requested.
        ''' </summary>
        Public Sub RecibidaNotificacionGeneral(valores As String()) Implements IReceptorNotificaciones.RecibidaNotificacionGeneral
            RaiseEvent AccionRecibida()
        End Sub

        ''' <summary>
        ''' Specific notifications are treated exactly like general ones; the subcadena and values
        ''' are ignored.
        ''' </summary>
        Public Sub RecibidaNotificacionEspecifica(Subcadena As String, valor As String()) Implements IReceptorNotificaciones.RecibidaNotificacionEspecifica
            RaiseEvent AccionRecibida()

        End Sub


    End Class
End Class
