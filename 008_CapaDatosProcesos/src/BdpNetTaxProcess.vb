Imports VellaLio.Taxes.SharedBdpNet
Imports VellaLio.Taxes.SharedBdpNet.NamedPipe

Partial Public Class BdpNetTaxProcess
    Implements ICmdTaxes, IDisposable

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
    Private _pipe As NamedPipeDuplexCMD
    Private _started As Boolean
    Private _disposed As Boolean
    Private _lastError As String

    Public Sub Dispose() Implements IDisposable.Dispose
        _process?.Dispose()
        _disposed = True
    End Sub
End Class
