' Polls a contactless clerk-key reader through the native VctCLK.dll functions. Configurar claims
' the device once per process under a shared lock, and ActivarInterno counts the instance and
' subscribes it to one shared 500 ms timer. Each tick, under the same lock, reads an 8-byte key,
' formats it as 16 hex digits and raises PulseraLeida unless it is empty or all F. The tick then
' restarts the timer while any instance is still counted. DesactivarInterno decrements the count
' and unsubscribes, and it stops the timer once the count reaches zero.
Imports System.Runtime.InteropServices
Imports System.Timers

Public Class HAL_PulserasMagneticasSharp
    Inherits HAL_Pulseras

    Protected Declare Function GetContactLessClerkKey Lib "VctCLK.dll" Alias "GetContactLessClerkKey" (ByRef Status As Byte, ByVal pData As IntPtr) As Integer
    Protected Declare Function GetContactLessClerkKey_Wait Lib "VctCLK.dll" Alias "GetContactLessClerkKey_Wait" (ByVal TMO As Integer) As Integer
    Protected Declare Function CancelContactLessClerkKey Lib "VctCLK.dll" Alias "CancelContactLessClerkKey" () As Integer
    Protected Declare Function ClaimDevice Lib "VctCLK.dll" Alias "ClaimDevice" () As Integer
    Protected Declare Function ReleaseDevice Lib "VctCLK.dll" Alias "ReleaseDevice" () As Integer

    Protected Const RET_SUCCESS = 0
    Protected Const RET_FAIL = -1
    Protected Const RET_NOT_READY = -2
    Protected Const STATUS_ERR_CHKSUM As Long = 1
    Protected Const STATUS_ERR_HARDWARE As Long = 2
    Protected Const STATUS_TMO As Long = 5
    Protected Const STATUS_CANCEL_READ As Long = 7
    Protected Const STATUS_OLD As Long = 16

    Protected mDispositivoActivo As Boolean
    Protected mConfiguradaOK As Boolean

    ''' <summary>
    ''' The timer, claim flag, lock and active count are shared by every instance, so one device and
    ''' one polling loop serve all of them.
    ''' </summary>
    Protected Shared Cronometro As Timers.Timer
    Private Shared DispositivoReclamado As Boolean
    Private Shared ObjetoBloqueo As New Object
    Private Shared InstanciasActivas As Integer

    Public Function Configurar(ByVal drPulsera As System.Data.DataRow) As Boolean
        SyncLock ObjetoBloqueo
            ' The claim is attempted only until it succeeds, and a failed claim is retried on the
            ' next Configurar call.
            If Not DispositivoReclamado Then DispositivoReclamado = zClaimDevice()
        End SyncLock
        Return DispositivoReclamado
    End Function
    Protected Overrides Function ActivarInterno() As Boolean
        ' If Desactivar is called while mEstoyEnEvento is set, it only defers the shutdown, so
        ' mDispositivoActivo stays True and this call returns False.
        If mDispositivoActivo Then Desactivar()
        mErrorActivacion = ""
        If Not mDispositivoActivo Then
            Try
                mDispositivoActivo = True
                Threading.Interlocked.Increment(InstanciasActivas)
                If Cronometro Is Nothing Then Cronometro = New Timers.Timer(500)
                ' One handler is added per active instance, so on each tick every active instance
                ' polls in turn, each taking the lock.
                AddHandler Cronometro.Elapsed, AddressOf zCronometro_Elapsed
                Cronometro.Start()
                Return True
            Catch ex As Exception
                mErrorActivacion = Traducs.Traducs.Traduc(5047) & " " & ex.Message
                LanzarMensaje(mErrorActivacion, True)
            End Try
        End If
        Return False
    End Function
    Protected Overrides Sub DesactivarInterno()
        If mDispositivoActivo Then
            Try
                mDispositivoActivo = False
                Dim Restantes As Integer = Threading.Interlocked.Decrement(InstanciasActivas)
                If Cronometro IsNot Nothing Then
                    ' Restantes is the count after this decrement: with two active instances,
                    ' deactivating one leaves 1 and the timer keeps running for the other.
                    If Restantes <= 0 Then Cronometro.Stop()
                    RemoveHandler Cronometro.Elapsed, AddressOf zCronometro_Elapsed
                End If
            Catch ex As Exception
                LanzarMensaje(Traducs.Traducs.Traduc(5049) & " " & ex.Message, True)
            End Try
        End If
    End Sub
    Private Sub zCronometro_Elapsed(sender As System.Object, e As System.Timers.ElapsedEventArgs)
        SyncLock ObjetoBloqueo
            ' This flag makes a Desactivar call from a PulseraLeida handler deferred instead of
            ' unsubscribing in the middle of the tick.
            mEstoyEnEvento = True
            ProcesarInfoLlave()
            mEstoyEnEvento = False
        End SyncLock
    End Sub
    Private Sub ProcesarInfoLlave()
        ' Stopping the timer during the native read stops a new interval from elapsing until the
        ' read and the event handlers have finished.
        Cronometro.Stop()
        If mDispositivoActivo Then
            Try
                Dim Llave = zGetContactLessClerkKey()
                ' An empty string means the read failed or returned a non-zero status, and a read
                ' of all 0xFF bytes is also skipped.
                If Llave <> "" AndAlso Llave <> "FFFFFFFFFFFFFFFF" Then
                    LanzarPulseraLeida(Llave)
                End If
            Catch ex As Exception
                zLogPerifericos.Add("SHARP/ProcesarInfoLlave:" & ex.Message)
            End Try
        End If
        ' This runs any shutdown deferred during the read before the restart check, so a
        ' deactivated last instance leaves the timer stopped.
        ComprobarCierreIndirecto()
        ' Reinicio el cronometro...
        If Cronometro IsNot Nothing AndAlso InstanciasActivas > 0 Then Cronometro.Start()
    End Sub
    Private Function zClaimDevice() As Boolean
        Try
            If ClaimDevice() = RET_SUCCESS Then
                Return True
            End If
        Catch ex As Exception
            zLogPerifericos.Add("SHARP/zClaimDevice:" & ex.Message)
        End Try
        Return False
    End Function
    Private Function zReleaseDevice() As Boolean
        Try
            If ReleaseDevice() = RET_SUCCESS Then
                Return True
            End If
        Catch ex As Exception
            zLogPerifericos.Add("SHARP/zReleaseDevice:" & ex.Message)
        End Try
        Return False
    End Function
    Private Function zGetContactLessClerkKey() As String
        Dim Datos As String = ""
        Try
            Dim res As Integer
            Dim Status As Byte
            ' The 8-byte unmanaged buffer is freed in the Finally block even if the native call
            ' throws.
            Dim pData As IntPtr = Marshal.AllocCoTaskMem(8)
            Try
                res = GetContactLessClerkKey(Status, pData)
                ' The bytes are copied only when both the return code and Status are zero, and
                ' otherwise Datos stays empty.
                If res = RET_SUCCESS AndAlso Status = 0 Then
                    Dim ArrayMemoria(7) As Byte
                    Marshal.Copy(pData, ArrayMemoria, 0, 8)
                    Datos = Byte2Str(ArrayMemoria)
                End If
            Finally
                Marshal.FreeCoTaskMem(pData)
            End Try
        Catch ex As Exception
            zLogPerifericos.Add("SHARP/zGetContactLessClerkKey:" & ex.Message)
            Return ""
        End Try
        Return Datos
    End Function
    Private Function Byte2Str(ByVal Data() As Byte) As String
        Dim Str As String = ""
        Try
            For n As Integer = 0 To 7
                ' Each byte becomes two uppercase hex digits with a leading zero; for example,
                ' 0x0A gives "0A", so 8 bytes give 16 characters. An array shorter than 8 throws,
                ' which is logged and returns "".
                Str &= Right("00" & Hex(Data(n)), 2)
            Next
        Catch ex As Exception
            zLogPerifericos.Add("SHARP/Byte2Str:" & ex.Message)
            Return ""
        End Try
        Return Str
    End Function
End Class
