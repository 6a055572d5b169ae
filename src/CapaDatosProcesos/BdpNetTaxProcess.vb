Imports VellaLio.Taxes.SharedRenverelNet
Imports VellaLio.Taxes.SharedRenverelNet.DTOs
Imports VellaLio.Taxes.SharedRenverelNet.NamedPipe

Partial Public Class BdpNetTaxProcess
    Implements ICmdTaxes, IDisposable

    ''' <summary>
    ''' Folder names and the executable's file name used to locate the fiscal core program and its
    ''' temporary files.
    ''' </summary>
    Private Const FiscalCoreFolder As String = "FiscalCore"
    Private Const TempFolder As String = "Tmp"
    Private Const ExecutableName As String = "VellaLio.Taxes.Bdp-Net.exe"
    ''' <summary>
    ''' This is ExecutableName without the .exe extension, the form Process.GetProcessesByName
    ''' expects, so keep both in step.
    ''' </summary>
    Private Const ProcessName As String = "VellaLio.Taxes.Bdp-Net"

    Private _basePath As String
    Private _process As Process
    Private _tempPath As String
    Private _executablePath As String
    Private _pipeName As String
    ''' <summary>
    ''' _pipe and _started together gate every command: Enviar sends nothing unless the pipe exists
    ''' and _started is True.
    ''' </summary>
    Private _pipe As NamedPipeDuplexCMD
    Private _started As Boolean
    Private _disposed As Boolean
    ''' <summary>
    ''' Holds the error text of the most recent Enviar call and is replaced on every call,
    ''' successful or not; each Comando* method copies it into ErrorDescripcion when no answer came
    ''' back.
    ''' </summary>
    Private _lastError As String

    ''' <summary>
    ''' Sends a command to the fiscal core process over its pipe and returns its answer; the pipe's error
    ''' (or "not started") is kept as the last error and the answer is Nothing.
    ''' </summary>
    Private Function Enviar(Of R As Class, T As Class)(ByVal cmd As T, ByVal idComando As String, ByVal msTimeout As Integer, ByVal porDefecto As Integer) As R
        ' Both conditions are checked, so a pipe that exists while _started is still False is
        ' refused just like a missing pipe, and nothing reaches the process.
        If _pipe Is Nothing OrElse Not _started Then
            ' With ProcessName the text reads "VellaLio.Taxes.Bdp-Net: no iniciado".
            _lastError = String.Format("{0}: {1}", ProcessName, "no iniciado")
            Return Nothing
        End If
        ' A positive msTimeout overrides the command's default, while the optional default of -1,
        ' or 0, falls back to porDefecto. Example: ComandoEcho called without a timeout passes -1,
        ' so CommandInfo.Timeout_ComandoEcho is used. The call returns a tuple of the answer and
        ' an error text.
        Dim Respuesta As (R, String) = _pipe.EjecutaComandoRemoto(Of R, T)(cmd, idComando, If(msTimeout > 0, msTimeout, porDefecto))
        ' Overwritten on every command sent, so after a successful call _lastError holds whatever
        ' text the pipe returned for that call, not an earlier failure.
        _lastError = Respuesta.Item2
        Return Respuesta.Item1
    End Function

    ''' <summary>
    ''' Every Comando* method has the same shape: it sends through Enviar with its command id and
    ''' default timeout, then turns a Nothing answer into an empty _OUT object carrying the last
    ''' error. Callers therefore never receive Nothing and must test ErrorDescripcion instead.
    ''' </summary>
    Public Function ComandoRegistroAlta(ByVal cmd As CmdRegistroAlta_IN, Optional ByVal msTimeout As Integer = -1) As CmdRegistroAlta_OUT Implements ICmdTaxes.ComandoRegistroAlta
        Dim Respuesta As CmdRegistroAlta_OUT = Enviar(Of CmdRegistroAlta_OUT, CmdRegistroAlta_IN)(cmd, CommandInfo.ID_ComandoRegistroAlta, msTimeout, CommandInfo.Timeout_ComandoRegistroAlta)
        If Respuesta Is Nothing Then Respuesta = New CmdRegistroAlta_OUT With {.ErrorDescripcion = _lastError}
        Return Respuesta
    End Function

    Public Function ComandoConfig(ByVal cmd As CmdConfig_IN, Optional ByVal msTimeout As Integer = -1) As CmdConfig_OUT Implements ICmdTaxes.ComandoConfig
        Dim Respuesta As CmdConfig_OUT = Enviar(Of CmdConfig_OUT, CmdConfig_IN)(cmd, CommandInfo.ID_ComandoConfig, msTimeout, CommandInfo.Timeout_ComandoConfig)
        If Respuesta Is Nothing Then Respuesta = New CmdConfig_OUT With {.ErrorDescripcion = _lastError}
        Return Respuesta
    End Function

    Public Function ComandoCloudSync(ByVal cmd As CmdCloudSync_IN, Optional ByVal msTimeout As Integer = -1) As CmdCloudSync_OUT Implements ICmdTaxes.ComandoCloudSync
        Dim Respuesta As CmdCloudSync_OUT = Enviar(Of CmdCloudSync_OUT, CmdCloudSync_IN)(cmd, CommandInfo.ID_ComandoCloudSync, msTimeout, CommandInfo.Timeout_ComandoCloudSync)
        If Respuesta Is Nothing Then Respuesta = New CmdCloudSync_OUT With {.ErrorDescripcion = _lastError}
        Return Respuesta
    End Function

    Public Function ComandoEcho(ByVal cmd As CmdEcho_IN, Optional ByVal msTimeout As Integer = -1) As CmdEcho_OUT Implements ICmdTaxes.ComandoEcho
        Dim Respuesta As CmdEcho_OUT = Enviar(Of CmdEcho_OUT, CmdEcho_IN)(cmd, CommandInfo.ID_ComandoEcho, msTimeout, CommandInfo.Timeout_ComandoEcho)
        If Respuesta Is Nothing Then Respuesta = New CmdEcho_OUT With {.ErrorDescripcion = _lastError}
        Return Respuesta
    End Function

    Public Function ComandoFinalizar(ByVal cmd As CmdFinalizar_IN, Optional ByVal msTimeout As Integer = -1) As CmdFinalizar_OUT Implements ICmdTaxes.ComandoFinalizar
        Dim Respuesta As CmdFinalizar_OUT = Enviar(Of CmdFinalizar_OUT, CmdFinalizar_IN)(cmd, CommandInfo.ID_ComandoFinalizar, msTimeout, CommandInfo.Timeout_ComandoFinalizar)
        If Respuesta Is Nothing Then Respuesta = New CmdFinalizar_OUT With {.ErrorDescripcion = _lastError}
        Return Respuesta
    End Function

    Public Function ComandoProcess(ByVal cmd As CmdProcess_IN, Optional ByVal msTimeout As Integer = -1) As CmdProcess_OUT Implements ICmdTaxes.ComandoProcess
        Dim Respuesta As CmdProcess_OUT = Enviar(Of CmdProcess_OUT, CmdProcess_IN)(cmd, CommandInfo.ID_ComandoProcess, msTimeout, CommandInfo.Timeout_ComandoProcess)
        If Respuesta Is Nothing Then Respuesta = New CmdProcess_OUT With {.ErrorDescripcion = _lastError}
        Return Respuesta
    End Function

    Public Function ComandoRequerimiento(ByVal cmd As CmdRequerimiento_IN, Optional ByVal msTimeout As Integer = -1) As CmdRequerimiento_OUT Implements ICmdTaxes.ComandoRequerimiento
        Dim Respuesta As CmdRequerimiento_OUT = Enviar(Of CmdRequerimiento_OUT, CmdRequerimiento_IN)(cmd, CommandInfo.ID_ComandoRequerimiento, msTimeout, CommandInfo.Timeout_ComandoRegistroAlta)
        If Respuesta Is Nothing Then Respuesta = New CmdRequerimiento_OUT With {.ErrorDescripcion = _lastError}
        Return Respuesta
    End Function

    Public Function ComandoRegistroEventos(ByVal cmd As CmdRegistroEventos_IN, Optional ByVal msTimeout As Integer = -1) As CmdRegistroEventos_OUT Implements ICmdTaxes.ComandoRegistroEventos
        Dim Respuesta As CmdRegistroEventos_OUT = Enviar(Of CmdRegistroEventos_OUT, CmdRegistroEventos_IN)(cmd, CommandInfo.ID_ComandoRegistroEventos, msTimeout, CommandInfo.Timeout_ComandoRegistroAlta)
        If Respuesta Is Nothing Then Respuesta = New CmdRegistroEventos_OUT With {.ErrorDescripcion = _lastError}
        Return Respuesta
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Process.Dispose frees the handle this object holds; it does not end the external
        ' process. The ?. lets Dispose run when no process was ever assigned.
        _process?.Dispose()
        _disposed = True
    End Sub
End Class
