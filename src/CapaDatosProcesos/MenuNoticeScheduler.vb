' Keeps the menu notices for one shared scheduler instance, alongside two timers and a status
' object that records how notices are displayed. Notices arrive through the shared MenuNotices
' setter, which wraps them in a private holder and stores it on the shared Instance, so Instance
' must be assigned before any notices are set. A status object subscribes to a container's two
' loading-error events as soon as it is given one. LoggingContext accepts a log through a
' write-only property and keeps it privately.
Imports VellaLio.Taxes.Shared
Imports VellaLio.Taxes.SharedRenverelNet
Imports ControlFiscal
Imports CapaDatos

Partial Public Class MenuNoticeScheduler

    '''<summary>Timer para realizar tareas que requieran un proceso separado (de fondo)</summary>  
    Private WithEvents TimerFondo As System.Timers.Timer

    Private WithEvents TimerAlarma As System.Timers.Timer

#Region " HILOS NO GUI (FONDOS) "

    Private Shared ReadOnly SyncRoot As New Object

    Private Shared Instance As MenuNoticeScheduler

#Region " WEBSERVICE AVISOS "

    Private Class MenuNoticeHolder
        Private _Notices As CapaRecursos.ContenedorAvisosMenuGeneral
        Public WriteOnly Property Notices() As CapaRecursos.ContenedorAvisosMenuGeneral
            Set(value As CapaRecursos.ContenedorAvisosMenuGeneral)
                _Notices = value
            End Set
        End Property
    End Class

#End Region


#End Region

#Region " ALARMA ACTUALIZACIONES DESDE WEBSERVICE "

    Private NoticeHolder As MenuNoticeHolder
    Private NoticeStatus As MenuNoticeStatus
    Public Shared WriteOnly Property MenuNotices() As CapaRecursos.ContenedorAvisosMenuGeneral
        Set(value As CapaRecursos.ContenedorAvisosMenuGeneral)
            Dim holder As New MenuNoticeHolder With {
                .Notices = value
            }
            ' Each set builds a new holder and replaces the previous one; with Instance still
            ' Nothing this line throws a NullReferenceException.
            Instance.NoticeHolder = holder
        End Set
    End Property

    Partial Private Class MenuNoticeStatus
        Private _Container As CapaRecursos.ContenedorAvisosMenuGeneral
        Private _Stopped As Boolean
        Public ReadOnly Property IsActive() As Boolean
            Get
                ' A new status reports active, since _Stopped starts as False.
                Return _Stopped = False
            End Get
        End Property
        Public WriteOnly Property Container() As CapaRecursos.ContenedorAvisosMenuGeneral
            Set(value As CapaRecursos.ContenedorAvisosMenuGeneral)
                _Container = value
                ' Handlers are attached the moment the container is assigned, so its load errors
                ' reach this status from then on.
                AddHandler _Container.ErrorCargandoOperativos, AddressOf Evento_ErrorCargandoOperativos
                AddHandler _Container.ErrorCargandoOperativos_ArchivoLocalCorrupto, AddressOf Evento_ErrorCargandoOperativos_ArchivoLocalCorrupto
            End Set
        End Property

        Public Class NoticeDisplayInfo
            Public Id As Integer
            Public IsShown As Boolean
            Public ShownAt As Date
        End Class

    End Class

#End Region
End Class

Public Class LoggingContext
    Private _Log As CapaUtil.ILog

    Private Property CurrentLog As CapaUtil.ILog
        Get
            Return _Log
        End Get
        Set(value As CapaUtil.ILog)
            _Log = value
        End Set
    End Property

    Public WriteOnly Property LogTarget As CapaUtil.ILog
        Set(value As CapaUtil.ILog)
            CurrentLog = value
        End Set
    End Property
End Class
