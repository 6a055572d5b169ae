' Declares the entry points of the native dllTpvpcLatente library. InitLatent takes port,
' merchant, terminal, key and options; StopLatent takes nothing. OperatePinPad, OperateManual,
' OperateAccounting, AccountingCard and OperateQuery pass amounts, references, dates and options
' as text and get their reply written into a caller-supplied StringBuilder. Instance fields keep
' the settings, the amounts and date, the last response, a result, busy and cancelled flags, a
' worker thread and window states.
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms

Partial Public Class PinPadClient
    Implements IDisposable

    ''' <summary>
    ''' Passed as responseSize with each StringBuilder. The builder must be created with at least
    ''' 51200 characters of capacity, because this size tells the native side how much it may write.
    ''' </summary>
    Private Const ResponseBufferSize As Integer = 51200
    Private _initialized As Boolean
    Private _port As String
    Private _paymentData As PaymentGatewayManager.PaymentData
    Private _merchant As String
    Private _terminal As Integer
    Private _response As String
    Private _amount As Decimal
    Private _tipAmount As Decimal
    Private _operationDate As DateTime
    Private _log As CapaUtil.ILog
    Private _busy As Boolean
    Private _result As Integer
    Private _windowHandle As IntPtr
    Private _cancelled As Boolean
    Private _worker As Thread
    Private _windowStates As List(Of FormWindowState)

    ''' <summary>
    ''' With no CharSet given, DllImport marshals every String argument here as ANSI, and the
    ''' Integer return comes back unchanged.
    ''' </summary>
    <DllImport("dllTpvpcLatente.dll", EntryPoint:="fnDllIniTpvpcLatente")>
    Public Shared Function InitLatent(ByVal port As String, ByVal merchant As String, ByVal terminal As String, ByVal key As String, ByVal options As String) As Integer
    End Function

    <DllImport("dllTpvpcLatente.dll", EntryPoint:="fnDllParaTpvpcLatente")>
    Public Shared Function StopLatent() As Integer
    End Function

    ''' <summary>
    ''' The native code fills response in place, so its text only means something after the call
    ''' returns.
    ''' </summary>
    <DllImport("dllTpvpcLatente.dll", EntryPoint:="fnDllOperPinPad")>
    Public Shared Function OperatePinPad(ByVal amount As String, ByVal operation As String, ByVal options As String, ByVal response As StringBuilder, ByVal responseSize As Integer) As Integer
    End Function

    <DllImport("dllTpvpcLatente.dll", EntryPoint:="fnDllOperManualExt")>
    Public Shared Function OperateManual(ByVal amount As String, ByVal operation As String, ByVal cardNumber As String, ByVal expiry As String, ByVal securityCode As String, ByVal options As String, ByVal response As StringBuilder, ByVal responseSize As Integer) As Integer
    End Function

    <DllImport("dllTpvpcLatente.dll", EntryPoint:="fnDllOperComContable")>
    Public Shared Function OperateAccounting(ByVal amount As String, ByVal operation As String, ByVal reference As String, ByVal operationDate As String, ByVal options As String, ByVal response As StringBuilder, ByVal responseSize As Integer) As Integer
    End Function

    <DllImport("dllTpvpcLatente.dll", EntryPoint:="fnDllComContableTrj")>
    Public Shared Function AccountingCard(ByVal amount As String, ByVal operation As String, ByVal reference As String, ByVal options As String, ByVal response As StringBuilder, ByVal responseSize As Integer) As Integer
    End Function

    ''' <summary>
    ''' Ten parameters, all strings except the buffer and its size, so swapped arguments still
    ''' compile; keep the order of the native signature.
    ''' </summary>
    <DllImport("dllTpvpcLatente.dll", EntryPoint:="fnDllOperConsulta")>
    Public Shared Function OperateQuery(ByVal queryType As String, ByVal reference As String, ByVal operationDate As String, ByVal amount As String, ByVal terminal As String, ByVal merchant As String, ByVal session As String, ByVal options As String, ByVal response As StringBuilder, ByVal responseSize As Integer) As Integer
    End Function

    ''' <summary>
    ''' SetForegroundWindow returns nonzero when the window was brought to the front and zero
    ''' otherwise.
    ''' </summary>
    Private Declare Ansi Function SetForegroundWindow Lib "user32.dll" (ByVal hWnd As IntPtr) As Integer


    ''' <summary>
    ''' The till refreshes the pinpad after each sale. The pinpad library has no refresh entry
    ''' and no file says what the device does then: the last response is dropped and nothing is
    ''' sent to the device.
    ''' </summary>
    Public Sub Refrescar()
        _response = Nothing
    End Sub

    ''' <summary>
    ''' It holds nothing that needs releasing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
