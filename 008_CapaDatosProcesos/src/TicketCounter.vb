Imports CapaDatos
Imports System.Threading
Imports CapaUtil

''' <summary>
''' Holds the watchers, file paths and running state for one counter. The public arrays stay Nothing
''' until they are assigned.
''' </summary>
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
    ''' This is shared by every instance. Being a bare file name, it resolves against the process's
    ''' current directory.
    ''' </summary>
    Public Shared _sharedPath As String = "MesasSala.xml"
    ''' <summary>
    ''' _tipAmount below also starts at zero, because Decimal fields default to 0.
    ''' </summary>
    Protected _taxAmount As Decimal = 0D
    Protected _tipAmount As Decimal

#End Region

    Public Overrides Property DisplayColumns As Integer
    Public Overrides Property DisplayRows As Integer
    Public Overrides Property LastUpdate As Date

    Public Delegate Sub StateHandler()

    ''' <summary>
    ''' End is bracketed because it is a keyword. The dates have no default, so they read as
    ''' Date.MinValue until set.
    ''' </summary>
    Public Class RangeInfo
        Public Start As Integer
        Public [End] As Integer
        Public StartDate As Date
        Public EndDate As Date
        Public Amount As Decimal
    End Class

    Protected Delegate Sub ProcessStepHandler()
    Protected Delegate Sub ProcessFinishedHandler()

End Class
