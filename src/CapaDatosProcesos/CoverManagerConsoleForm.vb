' Holds the form's shared state: a sync job, the current reservation and table selection, payment
' controls, a reservation list and loading flags.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaUtil.Logica
Imports CapaUtil.Comm
Imports CapaUtil

Partial Public Class CoverManagerConsoleForm

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause receive this job's events.
    ''' </summary>
    Private WithEvents _syncJob As BackgroundSyncJob

    Dim idReservaSeleccionada As String

    Dim indexMesaSeleccionada As Integer
    Dim _listaCobros As List(Of PaymentSummaryControl)

    ''' <summary>
    ''' BindingList raises ListChanged, so bound controls refresh when reservations are added or
    ''' removed.
    ''' </summary>
    Dim _listaReservas As BindingList(Of CapaDatosProcesos.CoverManager_Reserva)

    Dim _isCargando As Boolean

    Dim _isCargado As Boolean

End Class
