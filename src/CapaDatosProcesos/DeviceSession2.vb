Imports System.Windows.Forms

Partial Public Class DeviceSession2 : Implements IDisposable

    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ''' <summary>
    ''' Shared by all instances. Dispose takes a registered session out of this list.
    ''' </summary>
    Private Shared sessions As List(Of DeviceSession2)
    ''' <summary>
    ''' Shared: one fingerprint reader and one wristband reader object serve every session.
    ''' </summary>
    Friend Shared WithEvents FingerprintReader As Perifericos.HAL_Huella  'controladora de tarjetas, etc
    Friend Shared WithEvents WristbandReader As Perifericos.HAL_Pulseras  'controladora de tarjetas, etc
    Private Shared verificaCapicua As Decimal  'verifica capicua o no
    Private pendingRead As Boolean
    Private resultTable As DataTable
    Private currentState As DeviceState
    Private ownerForm As Form
    Private codeRead As String
    Private deviceName As String
    Private statusMessage As String
    Private errorMessage As String
    Private amount As Decimal
    Private cancelled As Boolean
    Private lockObject As Object

    Public Property Active As Boolean

    ''' <summary>
    ''' Whether this session is in the shared list (the ones Dispose takes out).
    ''' </summary>
    Private ReadOnly Property Registered As Boolean
        Get
            Return sessions IsNot Nothing AndAlso sessions.Contains(Me)
        End Get
    End Property

    Public Event StateChanged As StateChangedHandler

    ''' <summary>
    ''' Error is -1, which keeps it apart from the normal sequence 0 to 3. Idle is 0, the state a
    ''' new session starts in.
    ''' </summary>
    Public Enum DeviceState As Integer
        [Error] = -1
        Idle = 0
        Waiting = 1
        Reading = 2
        Done = 3
    End Enum

    Public Delegate Sub StateChangedHandler(ByVal state As DeviceState, ByVal success As Boolean, ByVal value As Decimal, ByVal message As String)

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Runs only once, because later calls find disposedValue set and do nothing. Only an
        ' explicit Dispose removes the session from the shared list.
        If Not Me.disposedValue Then
            If disposing Then
                If Me.Registered Then
                    DeviceSession2.sessions.Remove(Me)
                End If

            End If

        End If
        Me.disposedValue = True
    End Sub

    ' Este código se agrega para implementar correctamente el patrón descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(disposing As Boolean).
        Me.Dispose(True)
        ' Finalization is skipped because cleanup has already run.
        GC.SuppressFinalize(Me)
    End Sub

End Class
