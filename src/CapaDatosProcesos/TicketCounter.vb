' Implements PosDeviceBase for a counter whose availability, display lines and waiter come from
' its own fields. IsAvailable depends on the loaded and stop flags. GetLineText and GetDisplayText
' format amounts with N2. ShowWaiterInfo stores the waiter's code and name for the display text.
' ResetDevice and ClearScreen reset different fields: the first resets counters and flags, the
' second drops the line arrays.
Imports CapaDatos
Imports System.Threading
Imports CapaUtil

Public Class TicketCounter
    Inherits PosDeviceBase

#Region " Declaracion de variables "

    Public Event StateChanged As StateHandler

    Protected _config As PrintJob
    Private _discrepancyForm As DiscrepancyForm
    Private _workerThread As Thread
    Private _isRunning As Boolean
    Private _currentAmount As Decimal
    Private _stopRequested As Boolean
    Private _currentIndex As Integer
    Private _isLoaded As Boolean
    Private _isPaused As Boolean
    Private _hasChanges As Boolean
    Private _stepCount As Integer
    Private _sourcePath As String
    Private _targetPath As String
    Private _useSharedFolder As Boolean
    Private _dataFile As String
    Private _configFile As String
    Private _logFile As String
    Private _backupFile As String
    Private _tempFile As String
    Private _lastAmount As Decimal
    Private WithEvents _dataWatcher As FileWatcherHost
    Private WithEvents _configWatcher As FileWatcherHost
    Private WithEvents _stateWatcher As FileWatcherHost
    Public _pageSizes() As Integer
    Public _amounts() As Decimal
    Public _totalDue As Decimal
    Public _operatorName As String
    Public _operatorCode As String
    ''' <summary>
    ''' A Shared default file name, common to every instance of the counter.
    ''' </summary>
    Public Shared _sharedPath As String = "MesasSala.xml"
    Protected _taxAmount As Decimal = 0D
    Protected _tipAmount As Decimal

#End Region

    Public Overrides Property DisplayColumns As Integer
    Public Overrides Property DisplayRows As Integer
    Public Overrides Property LastUpdate As Date

    Public Delegate Sub StateHandler()

    Public Class RangeInfo
        Public Start As Integer
        Public [End] As Integer
        Public StartDate As Date
        Public EndDate As Date
        Public Amount As Decimal
    End Class

    Protected Delegate Sub ProcessStepHandler()
    Protected Delegate Sub ProcessFinishedHandler()


#Region " Dispositivo "
    ' The counter as a device: it is available while its data is loaded; its "screen" is the
    ' list of amounts (_amounts), one line each, and the operator shown is the waiter.

    Public Overrides Function GetDisplayText(ByVal session As CashierSession, ByVal item As ced, ByVal amount As Decimal) As String
        ' The operator name is trimmed and followed by the amount in N2. With operator "  A " and
        ' 12.5 the result is "A 12.50" in a culture using "." as separator. With no operator, the
        ' outer Trim drops the leading space, giving "12.50".
        Return String.Format("{0} {1}", If(_operatorName, "").Trim(), amount.ToString("N2")).Trim()
    End Function

    Public Overrides Function IsAvailable(ByVal session As CashierSession) As Boolean
        ' Both conditions must hold. ResetDevice clears _stopRequested but leaves _isLoaded as it
        ' is.
        Return _isLoaded AndAlso Not _stopRequested
    End Function

    ''' <summary>
    ''' Resets counters, totals and flags only. _isLoaded, the line arrays and the operator are left
    ''' untouched.
    ''' </summary>
    Public Overrides Sub ResetDevice()
        _currentIndex = 0
        _currentAmount = 0
        _lastAmount = 0
        _totalDue = 0
        _stepCount = 0
        _hasChanges = False
        _isPaused = False
        _stopRequested = False
    End Sub

    Public Overrides Function ShowConfiguration(ByVal owner As System.Windows.Forms.IWin32Window, ByVal mode As Integer) As Boolean
        ' The counter has no settings screen of its own.
        Return False
    End Function

    Public Overrides Function CheckConnection() As Boolean
        ' An empty source path counts as connected; otherwise the result is whether the directory
        ' exists.
        Return String.IsNullOrEmpty(_sourcePath) OrElse IO.Directory.Exists(_sourcePath)
    End Function

    Public Overrides Function GetDeviceName() As String
        ' Uses the runtime type, so a derived class reports its own name.
        Return Me.GetType().Name
    End Function

    Public Overrides Sub ShowWaiterInfo(ByVal owner As System.Windows.Forms.IWin32Window, ByVal waiter As DsCamareros.CamarerosRow, ByVal showDetails As Boolean, Optional ByVal forceRefresh As Boolean = False)
        If waiter Is Nothing Then Return
        _operatorCode = waiter.Codigo.ToString()
        ' A typed DataRow accessor throws on DBNull, so Nombre is checked with IsNull first and
        ' replaced by "".
        _operatorName = If(waiter.IsNull("Nombre"), "", waiter.Nombre)
        ' LastUpdate changes only when a refresh is forced.
        If forceRefresh Then LastUpdate = Date.Now
    End Sub

    Public Overrides Sub ClearScreen()
        ' After clearing, GetLineText returns "" for every line until _amounts is set again.
        _amounts = Nothing
        _pageSizes = Nothing
        LastUpdate = Date.Now
    End Sub

    Public Overrides Function GetLineText(ByVal line As Integer) As String
        ' A negative or out-of-range line, or no array, gives "" rather than an exception.
        If _amounts Is Nothing OrElse line < 0 OrElse line >= _amounts.Length Then Return ""
        Return _amounts(line).ToString("N2")
    End Function
#End Region

End Class
