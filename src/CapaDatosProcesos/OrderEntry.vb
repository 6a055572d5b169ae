' Holds the per-terminal state of an order-entry session: the order being taken, device handles,
' the pending line, supplement and comment being built, split and merge flags, and validation
' limits. Shared fields carry process-wide data that every instance reads and writes, including a
' registry of live instances keyed by string. Events let the hosting UI react to waiter, item,
' amount, discount, print and close actions, and WithEvents fields let this class handle events
' raised by its own helpers.
Imports CapaDatos.DsImprimir
Imports System.ServiceModel
Imports System.Data.SqlClient
Imports ControlFiscal
Imports CapaUtil
Imports CapaUtil.ModTiposTpv
Imports CapaDatos.DsImpresiones.ProductosRow
Imports PasarelasModel
Imports System.Numerics
Imports System.Threading
Imports CapaDatos.DsCamareros
Imports CapaDatos.DsImpresoras
Imports CapaDatos.DsComandas
Imports CapaDatos.DsStocks
Imports CapaDatos.DsFamilias

<ComponentModel.DefaultProperty("ErrorAlCrear"),
    ComponentModel.DefaultEvent("CloseRequested")>
Partial Public Class OrderEntry
    Implements IDisposable, IEmisorMensajes, IProveedorDisenyosImpresion

#Region "Variables"
    ''' <summary>
    ''' Stays Nothing until assigned elsewhere in the class, so any use must expect it to be unset.
    ''' </summary>
    Private _reservationManager As CapaDatosProcesos.CoverManager_Reserva
    Private CashDrawer As CashDrawer
    Private _selectedWaiter As CapaDatos.DsCamareros.CamarerosRow
    Private InitialCash As Decimal

    ''' <summary>
    ''' The order being taken on this terminal.
    ''' </summary>
    Public CurrentOrder As Order2

    ''' <summary>
    ''' The delivery note a native sale is saved as, while it is being created.
    ''' </summary>
    Private MantenimientoAlbaran As SalesNoteMaintenance
    Private ScaleLock As Perifericos.HAL_Balanza

    Public Const DemoSeriesFS As String = "#FSTPVDEMO"
    Private Const DemoSeriesSD As String = "#SDTPVDEMO"
    Private Const DemoSeriesFR As String = "#FRTPVDEMO"
    Private Const DemoSeriesFV As String = "#FVTPVDEMO"
    Private Const DemoSeriesFSUS As String = "#FSUSTPVDEMO"
    Private Const DemoSeriesFA As String = "#FATPVDEMO"

    Private _helper As Object
    Private ConfigContext As TerminalSeriesCatalog

    ''' <summary>
    ''' The unit, cover and quantity limits are integers, so fractional quantities are not bounded
    ''' by these values.
    ''' </summary>
    Public Const MaxUnits As Integer = 999
    Public Const MaxCovers As Integer = 999
    Public Const MaxQuantity As Integer = 99999
    ''' <summary>
    ''' Allows eight integer digits and three decimals, matching MaxDecimals, so 99999999.999 is the
    ''' largest accepted amount. As a Double it is only approximately exact, so comparisons near
    ''' this limit can round.
    ''' </summary>
    Public Const MaxAmount As Double = 99999999.999
    ''' <summary>
    ''' Two decimals, one digit more in the integer part than MaxAmount, so a total can exceed any
    ''' single amount tenfold.
    ''' </summary>
    Private Const MaxTotal As Double = 999999999.99
    Private Const MaxDecimals As Integer = 3

    Private DeviceId As String
    Private HasError As Boolean
    Private ErrorMessage As String
    Private ProfileNumber As Decimal
    Private _lastAmount As Decimal
    ''' <summary>
    ''' A public field, so any caller can set or clear it without going through this class.
    ''' </summary>
    Public IsProcessing As Boolean

    ''' <summary>
    ''' The value -1 means the terminal has not been resolved yet, because a real terminal number or
    ''' id is never negative. TerminalId uses the same convention.
    ''' </summary>
    Private Shared TerminalNumber As Integer = -1
    Private Shared _sessionDate As DateTime
    Private Shared TerminalId As Integer = -1
    Private Shared _configuration As PosTerminalConfig
    ''' <summary>
    ''' Shared, so every instance in the process sees one session flag and one session date.
    ''' </summary>
    Private Shared SessionStarted As Boolean
    Public Shared Verificar_SHA1 As Boolean
    Private Shared Candado As Object

    Private TicketNumbering As TicketCodeParser
    Private TicketLog As MaxiScreenForm
    Private _orderType As TiposComanda
    Private OrderNumber As Integer
    Private _pendingCommandType As TiposComanda
    Private _targetNumber As Integer
    Private _pendingLineState As PendingLineState
    Private SelectedLine As Integer
    Private _previousGuestCount As Integer
    Private _savedChairCount As Integer
    Private _isGuestCountSet As Boolean
    Private _isWeighing As Boolean
    ''' <summary>
    ''' ReadOnly, so it can be assigned only in its declaration or a constructor and is fixed for
    ''' the life of the instance.
    ''' </summary>
    Private ReadOnly CustomerDisplay As KeyboardProgramming
    Private HandyManager As WaiterTableMap
    Private IsEditing As Boolean
    ''' <summary>
    ''' Public Shared, so this document ledger is shared across all terminals in the process and can
    ''' be replaced by any caller.
    ''' </summary>
    Public Shared DocumentLedger As TicketState
    Public Shared CashierNotices As AmountTracker
    Private IsRetail As Boolean
    Private DeviceProfile As SyncFlag
    Private Monitor As ComandaLines
    Private _forcedLevel As Integer
    Private _lineAmount As Decimal
    Private _currentLine As CapaDatos.DsComandas.Comandas_LineasRow
    Private _commentsTable As CapaDatos.DsComandas.Comandas_ComentariosDataTable
    Private _currentSupplement As CapaDatos.DsComandas.Comandas_SuplementosRow
    Private _supplementTable As CapaDatos.DsComandas.Comandas_SuplementosDataTable
    Public Const SupplementTag As String = "<SUPLE>"
    Private IsDelivery2 As Boolean
    Friend WithEvents Cloakroom As CloakroomSettings
    Private TicketPrinter As CashDrawerJournal
    Private CardReader As Perifericos.HAL_LectorTarjetas
    ''' <summary>
    ''' Created with the instance, so it is never Nothing before a constructor body runs, unlike
    ''' most device fields.
    ''' </summary>
    Private _fiscalState As New PrinterOptions
    Private _scaleBarcodeSender As BalanceImporter
    Friend WithEvents InactivityWatcher As InactivityMonitor
    Private _cardResponse As CardResponse
    Private LicenseKey As LicenseKeyStore
    Private WeightReading As RechargeClient.RechargeResult
    Private Shared LocalRegister As FiscalRegistrar
    Friend WithEvents LoyaltyCards As LoyaltyCardService
    Private ShiftProfile As ShiftManager
    Public Shared ListRefresher As PinPadClient
    Private ReceiptBuilder As PaymentGatewayManager
    Private Notifier As GatewayManager
    Private _lastSale As DocumentTotals
    Private IsHandy As Boolean
    ''' <summary>
    ''' Every instance in the process registers here. A duplicate key would make Add throw, while
    ''' indexer assignment would replace the earlier instance.
    ''' </summary>
    Public Shared Terminals As New Dictionary(Of String, OrderEntry)
    Private WorkGroup As CapaDatos.DsParametrosHandyTPV.GruposTrabajoRow
    ''' <summary>
    ''' Also created eagerly, so it exists even when no device session is opened.
    ''' </summary>
    Private _tpvSession As New MessageDispatcher
    Private SplitSource As SalesTotals
    Private IsSplit As Boolean
    Private _splitPending As Boolean
    Private _combinedPending As Boolean
    Private MergeSource As SummaryTotals
    Private IsCustomerLinked As Boolean
    Private _mergePending As Boolean
    Private IsPriceLocked As Boolean
    Private ExtraText As String
    Private _extraTextChanged As Boolean
    Private DisplayNumber As Integer
    Private _reservationConfig As CapaDatos.DsConfigReservas.Config_Reservas_CabeceraRow
    ''' <summary>
    ''' A compile-time constant, so code that tests it always takes the True branch.
    ''' </summary>
    Private Const DefaultEnabled As Boolean = True
    Private _ownerForm As System.Windows.Forms.Form
    Friend WithEvents DeviceSession As DeviceSession2
    Private _lastReference As String
    Private _lastReferenceDate As DateTime
    Private SessionLog As CacheEntry
#End Region

#Region "Declaraciones"
    Public Event WaiterSelected As WaiterSelectedHandler
    Public Event PendingItem As PendingItemHandler
#End Region

#Region "Propiedades"
    ''' <summary>
    ''' A ReadOnly auto-property, so only the constructor or code inside this class, through the
    ''' hidden _BarcodeSearchActive field, can change it.
    ''' </summary>
    Public ReadOnly Property BarcodeSearchActive As Boolean

    ''' <summary>
    ''' An auto-property distinct from the _selectedWaiter field, so the two can hold different rows
    ''' unless both are kept in step.
    ''' </summary>
    Private Property CurrentWaiter As CapaDatos.DsCamareros.CamarerosRow
#End Region

#Region "Declaraciones"
    Public Event AmountNote As AmountNoteHandler
    Public Event EmployeeLoad As EmployeeLoadHandler
    Public Event Refresh As RefreshHandler
    Public Event Toggle As ToggleHandler
    Public Event AmountEdit As AmountEditHandler
    Public Event EmailSend As EmailSendHandler
    Public Event ReceiptPrint As ReceiptPrintHandler
    Public Event CloseRequested As CloseHandler
#End Region

#Region "Propiedades"
    Public ReadOnly Property CurrentTotal As Decimal

    ''' <summary>
    ''' Returns a printer row, which may be Nothing if no row has been set.
    ''' </summary>
    Public ReadOnly Property BarPrinter As CapaDatos.DsImpresoras.ImpresorasRow
#End Region

#Region "Declaraciones Finales"
    ''' <summary>
    ''' Declared in a separate region from the other events, but raised and subscribed to the same
    ''' way as them.
    ''' </summary>
    Public Event ItemSelected As ItemSelectedHandler
    Public Event ItemChanged As ItemChangedHandler
    Public Event DiscountChanged As DiscountChangedHandler
#End Region
End Class
