' Defines the order in which a kitchen-line state advances, built once from four options and
' shared through one static instance. The constructor lays the enabled states into an ordered list
' and records the last "passed" state; SiguienteEstado walks that list and wraps to the first
' entry. Instancia creates a default instance with every option off if Inicializa has not run, and
' a later Inicializa replaces it. UltimoEstadoPasado also consults the per-salon printer manager.
Imports CapaUtil.CompartidoTPV_Y_MonitorCocina

Public Class ClsGestorEstados

    Private ReadOnly mListEstados As List(Of EstadosLineaComandaMonitorCocina)
    Private ReadOnly mUltimoEstadoPasado As EstadosLineaComandaMonitorCocina

    Private Shared mShInstancia As ClsGestorEstados

    Public Function UltimoEstadoPasado(codSalon As Decimal) As EstadosLineaComandaMonitorCocina
        ' SalidaPlatos is reported as Pasado for a salon with no printer;
        ' ClsGestorImpresorasXSalon.Init must have run, because DameInstancia returns Nothing
        ' before it.
        If mUltimoEstadoPasado = EstadosLineaComandaMonitorCocina.SalidaPlatos AndAlso ClsGestorImpresorasXSalon.DameInstancia.ImpresoraDelSalon(codSalon) Is Nothing Then
            Return EstadosLineaComandaMonitorCocina.Pasado
        End If
        Return mUltimoEstadoPasado
    End Function

    Public ReadOnly Property ConEstadoAviso As Boolean = False
    Public ReadOnly Property ConCantadas As Boolean = False
    Public ReadOnly Property ConPostPasadas As Boolean = False


    ''' <summary>
    ''' Resulting order is SinEstado, [Cantada], Pasado, [SalidaPlatos], [EnviadoAviso,
    ''' AvisoInvalidaCabecera], [PostPasada]; with all options on the list holds seven states and
    ''' the last passed state is EnviadoAviso.
    ''' </summary>
    Protected Sub New(ConEstadoCantada As Boolean, ConAviso As Boolean, ConSalidaPlatos As Boolean, ConEstadoPostPasada As Boolean)
        mListEstados = New List(Of EstadosLineaComandaMonitorCocina) From
        {EstadosLineaComandaMonitorCocina.SinEstado}
        If ConEstadoCantada Then
            mListEstados.Add(EstadosLineaComandaMonitorCocina.Cantada)
        End If
        _ConCantadas = ConEstadoCantada
        mListEstados.Add(EstadosLineaComandaMonitorCocina.Pasado)
        mUltimoEstadoPasado = EstadosLineaComandaMonitorCocina.Pasado
        If ConSalidaPlatos Then
            mListEstados.Add(EstadosLineaComandaMonitorCocina.SalidaPlatos)
            mUltimoEstadoPasado = EstadosLineaComandaMonitorCocina.SalidaPlatos
        End If
        If ConAviso Then
            ' The property keeps its default False unless the option is on.
            _ConEstadoAviso = ConAviso
            mListEstados.Add(EstadosLineaComandaMonitorCocina.EnviadoAviso)
            mListEstados.Add(EstadosLineaComandaMonitorCocina.AvisoInvalidaCabecera)
            mUltimoEstadoPasado = EstadosLineaComandaMonitorCocina.EnviadoAviso
        End If
        If ConEstadoPostPasada Then
            _ConPostPasadas = ConEstadoPostPasada
            mListEstados.Add(EstadosLineaComandaMonitorCocina.PostPasada)

        End If
    End Sub

    Public ReadOnly Property PrimerEstado As EstadosLineaComandaMonitorCocina
        Get
            Return mListEstados(0)
        End Get
    End Property
    Public ReadOnly Property UltimoEstado As EstadosLineaComandaMonitorCocina
        Get
            ' With the post-pass option on this is always PostPasada.
            Return mListEstados(mListEstados.Count - 1)
        End Get
    End Property
    Public Function SiguienteEstado(EstadoActual As EstadosLineaComandaMonitorCocina) As EstadosLineaComandaMonitorCocina
        ' Bloqueado and Desbloqueado never advance.
        If EstadoActual = EstadosLineaComandaMonitorCocina.Bloqueado Or EstadoActual = EstadosLineaComandaMonitorCocina.Desbloqueado Then
            Return EstadoActual
        End If
        Dim iPos As Integer = mListEstados.IndexOf(EstadoActual)
        ' Relies on enum numeric order: every state from Pasado up to, but not including,
        ' Bloqueado skips the list and goes to PostPasada when that option is on, otherwise back
        ' to the first state.
        If EstadoActual >= EstadosLineaComandaMonitorCocina.Pasado And EstadoActual < EstadosLineaComandaMonitorCocina.Bloqueado Then
            If ConPostPasadas AndAlso EstadoActual <> EstadosLineaComandaMonitorCocina.PostPasada Then
                Return EstadosLineaComandaMonitorCocina.PostPasada
            End If
            Return mListEstados(0)
        End If
        ' A state missing from the list gives iPos -1, so mListEstados(0) is returned.
        If iPos < mListEstados.Count - 1 Then
            Return mListEstados(iPos + 1)
        Else
            Return mListEstados(0)
        End If
    End Function


    Public Shared Sub Inicializa(ConEstadoCantada As Boolean, ConAvisoTPV As Boolean, ConSalidaPlatos As Boolean, ConPostPasada As Boolean)
        mShInstancia = New ClsGestorEstados(ConEstadoCantada, ConAvisoTPV, ConSalidaPlatos, ConPostPasada)
    End Sub

    Public Shared Function Instancia() As ClsGestorEstados
        If mShInstancia Is Nothing Then
            ' Default list is just SinEstado, Pasado.
            Inicializa(False, False, False, False)
        End If
        Return mShInstancia
    End Function

End Class
