''' <summary>
''' The application's events of a sale screen: the controls that take part in it (the order) are
''' registered, and each sale event is handed to whoever listens (EventoControlExtension).
''' </summary>
Public Class ManagerClsAppEventos

    Public ReadOnly Configuracion As CapaDatosProcesos.PosTerminalConfig
    Public ReadOnly Dispositivo As Perifericos.IdenticadorDispositivo
    Private ReadOnly Controles As New List(Of Object)

    Public Event EventoControlExtension(ByVal Control As Object, ByVal Tipo As CapaUtil.ModTiposTpv.TiposComanda, ByVal Referencia As Decimal, ByVal Anulacion As Boolean)

    Public Sub New(ByVal Configuracion As CapaDatosProcesos.PosTerminalConfig, ByVal Dispositivo As Perifericos.IdenticadorDispositivo)
        Me.Configuracion = Configuracion
        Me.Dispositivo = Dispositivo
    End Sub

    Public Sub AgregarControlExtension(ByVal Control As Object)
        If Not Controles.Contains(Control) Then Controles.Add(Control)
    End Sub

    ''' <summary>
    ''' A sale event of a registered control is handed to the listeners.
    ''' </summary>
    Public Sub ManejarEventoGestoraEventosControlExtension(ByVal Control As Object, ByVal Tipo As CapaUtil.ModTiposTpv.TiposComanda, ByVal Referencia As Decimal, ByVal Anulacion As Boolean)
        If Controles.Contains(Control) Then RaiseEvent EventoControlExtension(Control, Tipo, Referencia, Anulacion)
    End Sub

End Class

''' <summary>
''' Creates the application's event manager of a sale screen.
''' </summary>
Public Module MessageBusFactory

    Public Function CrearManagerController(ByVal Configuracion As CapaDatosProcesos.PosTerminalConfig, ByVal Dispositivo As Perifericos.IdenticadorDispositivo,
                                           ByVal Entorno As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow, ByVal Extra As Object) As ManagerClsAppEventos
        Return New ManagerClsAppEventos(Configuracion, Dispositivo)
    End Function

End Module
