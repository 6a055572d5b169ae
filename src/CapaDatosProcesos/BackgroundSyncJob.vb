' Holds the state of a cancellable background job: a date range, amounts, two reservation lists,
' an OrderEntry controller, a task with its cancellation token source, a stopwatch and flags for
' setup and update progress, plus Finished and StatusChanged events for reporting it.
Imports CapaUtil
Imports System.Threading
Imports System.Threading.Tasks
Imports CapaDatos

Partial Public Class BackgroundSyncJob
    Implements IDisposable

    Private _pcUsuario As String
    Private _dbpass As String
    Private _fechaDesde As DateTime
    Private _fechaHasta As DateTime
    Private _importeInicial As Decimal
    Private _totalVentasNoImportadas As Decimal
    Private _controladorActualizaciones As OrderEntry
    Private _velocidadActualizacion As Integer
    Private _ValidacionIntegridadCorrecta As Boolean
    Private _TareaProcesoSetupInicial As Threading.Tasks.Task
    Private _CancellationTokenSource As CancellationTokenSource
    Private _CronometroTarea As Stopwatch
    Private _NumeroDocumentosTotales As Integer
    Private _TareaSetupEnProceso As Boolean
    Private _TareaSetupCancelada As Boolean
    Private _listaInicial As IReadOnlyList(Of CoverManager_Reserva)
    Private _ListaResultados As IReadOnlyList(Of CoverManager_Reserva)
    Private _TareaActualizacionEnProceso As Boolean
    Private _TareaActualizacionPausada As Boolean

    Public Event Finished As FinishedHandler
    Public Event StatusChanged As StatusChangedHandler

    Public Delegate Sub FinishedHandler()
    Public Delegate Sub StatusChangedHandler(status As String)

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Cancel comes before Dispose so work observing the token is signalled first; when no
        ' token source was ever created, both null-conditional calls are skipped.
        _CancellationTokenSource?.Cancel()
        _CancellationTokenSource?.Dispose()
    End Sub
End Class
