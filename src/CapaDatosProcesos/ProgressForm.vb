' Card payment gateways and the data classes around them. PrinterGateway (for ClearOne) and
' TerminalGateway (for the POS terminal) both follow the same path. Each payment or refund
' replaces _result with a fresh PaymentData and tells the optional IDevicePrinter which operation
' started. It then calls its device client, copies the reply into the result, reports the outcome
' to the printer, and returns Completed. Exceptions are caught, logged and stored as the error
' text, so a failed call returns False instead of throwing. The remaining classes mainly hold
' fields: ClearOne settings, a transaction record exposed through IPaymentOperation, endpoint
' entries, a tree node and session data.
Imports System.Threading

Public Class ProgressForm
    Dim _layoutData As PrintLayoutData

    Dim _startTime As DateTime
    Dim _endTime As DateTime
    Dim _isRunning As Boolean
    Private _progress As Progress(Of String)
    Private _cancellation As CancellationTokenSource
    Private _workerTask As Task
    Private _lastMessage As String

End Class

Partial Public Class SessionHandle
    Implements IDisposable
    Private _sessionId As String
    Private _disposedValue As Boolean

    Public ReadOnly Property SessionId() As String
        Get
            Return _sessionId
        End Get
    End Property

    ''' <summary>
    ''' Only marks the handle as disposed. No resource is released, and a second call just sets the
    ''' same flag again.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _disposedValue = True
    End Sub
End Class

Public Class EndpointRegistry
    ''' <summary>
    ''' Shared, so there is one dictionary for the whole process rather than one per registry. It
    ''' has no initializer and is Nothing until something assigns it.
    ''' </summary>
    Private Shared _entries As Dictionary(Of Integer, EndpointEntry)
    Private Shared _instance As EndpointRegistry

    Private Class EndpointEntry


        Private _filePath As String
        Private Const EndpointFileName = "endpointhestia.txt"

        Private _id As Integer
        Private _baseUrl As String
        Private _userName As String
        Private _password As String
        Private _clientId As String
        Private _token As String
        ''' <summary>
        ''' Decimal keys compare by value regardless of scale, so 21.0 and 21 find the same entry.
        ''' This pairs a Tax.percentage with its idTax string.
        ''' </summary>
        Private _taxIds As Dictionary(Of Decimal, String)
        Private _establishmentId As String
        Private _log As CapaUtil.ILog
        Private _timeout As Integer

    End Class


End Class

Public Class ItemNode

    Private _id As Integer
    Private _parentId As Integer
    Private _name As String
    Private _detail As String
    Private _key As String
    Private _children As List(Of ItemNode)
    Private _parameters As List(Of LantaZa.WebLink_ComandosEncriptados_InOut.ParametroListado)

    Private _featureToggles As IEnumerable(Of FeatureToggle)
    Private _paymentStatuses As IEnumerable(Of PaymentStatus)

    ''' <summary>
    ''' Stores every argument by reference without copying it. Later changes the caller makes to the
    ''' children or parameters lists show up in the node, and Nothing is kept as given.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal parentId As Integer, ByVal name As String, ByVal detail As String, ByVal key As String, ByVal children As List(Of ItemNode),
                   ByVal parameters As List(Of LantaZa.WebLink_ComandosEncriptados_InOut.ParametroListado), ByVal featureToggles As IEnumerable(Of FeatureToggle), ByVal paymentStatuses As IEnumerable(Of PaymentStatus))
        _id = id
        _parentId = parentId
        _name = name
        _detail = detail
        _key = key
        _children = children
        _parameters = parameters
        _featureToggles = featureToggles
        _paymentStatuses = paymentStatuses
    End Sub

End Class

Namespace ClearOne.Configuracion
    <Serializable()>
    Public Class ClsClearOnePOCOConfig
        Private _Puerto As Integer
        Private _Cliente As Integer
        Private _Tienda As Integer
        Private _Tpv As Integer
        Private _DCC As Boolean

        ''' <summary>
        ''' Bindable(True) lets designers offer the property for data binding. Each of the five
        ''' settings starts at 0 or False until it is set.
        ''' </summary>
        <System.ComponentModel.Bindable(True)>
        Public Property Puerto() As Integer
            Get
                Return _Puerto
            End Get
            Set(ByVal Value As Integer)
                _Puerto = Value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property Cliente() As Integer
            Get
                Return _Cliente
            End Get
            Set(ByVal Value As Integer)
                _Cliente = Value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property Tienda() As Integer
            Get
                Return _Tienda
            End Get
            Set(ByVal Value As Integer)
                _Tienda = Value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property Tpv() As Integer
            Get
                Return _Tpv
            End Get
            Set(ByVal Value As Integer)
                _Tpv = Value
            End Set
        End Property

        <System.ComponentModel.Bindable(True)>
        Public Property DCC() As Boolean
            Get
                Return _DCC
            End Get
            Set(ByVal Value As Boolean)
                _DCC = Value
            End Set
        End Property
    End Class
End Namespace

Partial Public Class TransactionRecord
    Implements IPaymentOperation

    Private _clientId As Integer
    Private _shopId As Integer
    Private _terminalId As Integer
    Private _referenceCode As String
    Private _authorization As String
    Private _amount As Decimal
    Private _appliedAmount As Decimal
    Private _tipAmount As Decimal
    Private _currency As String
    Private _description As String
    Private _cardNumber As String
    Private _response As String
    Private _date As Date
    Private _operation As PaymentGatewayManager.Operacion
    Private _approved As Boolean


    ' The ClearOne identifiers: terminal (Tpv), shop (Tienda) and client numbers.

    Public Property TerminalNumber As Integer Implements IPaymentOperation.TerminalNumber
        Get
            Return _terminalId
        End Get
        Set(value As Integer)
            _terminalId = value
        End Set
    End Property

    ''' <summary>
    ''' Despite the name, StationNumber reads and writes the shop identifier field.
    ''' </summary>
    Public Property StationNumber As Integer Implements IPaymentOperation.StationNumber
        Get
            Return _shopId
        End Get
        Set(value As Integer)
            _shopId = value
        End Set
    End Property

    ''' <summary>
    ''' SequenceNumber is stored in the client identifier field. A caller setting one of these
    ''' numbers must use the property that maps to the field it means.
    ''' </summary>
    Public Property SequenceNumber As Integer Implements IPaymentOperation.SequenceNumber
        Get
            Return _clientId
        End Get
        Set(value As Integer)
            _clientId = value
        End Set
    End Property

    Public Property AuthorizationCode As String Implements IPaymentOperation.AuthorizationCode
        Get
            Return _authorization
        End Get
        Set(value As String)
            _authorization = value
        End Set
    End Property

    Public Property ReferenceNumber As String Implements IPaymentOperation.ReferenceNumber
        Get
            Return _referenceCode
        End Get
        Set(value As String)
            _referenceCode = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only through the interface. Only code inside this class can change _operation, which
    ''' otherwise keeps its default enum value.
    ''' </summary>
    Public ReadOnly Property Operation As PaymentGatewayManager.Operacion Implements IPaymentOperation.Operation
        Get
            Return _operation
        End Get
    End Property
End Class

Public Class RetryPolicy

    Private _maxRetries As Integer
    ''' <summary>
    ''' A ReadOnly field can only be assigned in a constructor or initializer. This class has
    ''' neither, so IsEnabled is always False.
    ''' </summary>
    Public ReadOnly IsEnabled As Boolean

End Class

Partial Public Class PrinterGateway
    Inherits GatewayBase

    Private _printer As IDevicePrinter
    Private _result As PaymentGatewayManager.PaymentData
    Private _log As CapaUtil.ILog
    Private _client As ClearOneClient
    Private ReadOnly _printerRow As CapaDatos.DsImpresoras.ImpresorasRow
    Private _disposedValue As Boolean


    ''' <summary>
    ''' The ClearOne gateway of the till: the service's settings (port, client, shop, till, DCC) and
    ''' the till's printer for the receipts.
    ''' </summary>
    Public Sub New(ByVal config As ClearOne.Configuracion.ClsClearOnePOCOConfig, ByVal printerRow As CapaDatos.DsImpresoras.ImpresorasRow, ByVal log As CapaUtil.ILog)
        _printerRow = printerRow
        _log = log
        ' Creates the client straight away but does not connect. Connecting happens in
        ' ClearOneInit or IsConnected.
        _client = New ClearOneClient(config, log)
    End Sub

    ''' <summary>
    ''' Connects to the ClearOne service.
    ''' </summary>
    Public Sub ClearOneInit()
        ' The Boolean from Conectar only chooses which word gets logged. No connection state is
        ' stored here.
        _log.AnyadirMensaje("PASARELAS DE PAGO - ClearOne {0}", {If(_client.Conectar(), "conectado", "sin conexión")})
    End Sub

    Public Overrides ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela
        Get
            Return PaymentGatewayManager.TipoPasarela.ClearOne
        End Get
    End Property

    ''' <summary>
    ''' Optional: every printer call in this class uses ?., so a Nothing printer just skips the
    ''' notifications.
    ''' </summary>
    Public Overrides WriteOnly Property Printer As IDevicePrinter
        Set(value As IDevicePrinter)
            _printer = value
        End Set
    End Property

    Public Overrides ReadOnly Property CurrentResult As PaymentGatewayManager.PaymentData
        Get
            Return _result
        End Get
    End Property

    Public Overrides Function ProcessPayment(amount As Decimal, reference As String) As Boolean
        Return Ejecutar(PaymentGatewayManager.Operacion.Venta, amount, reference)
    End Function

    Public Overrides Function ProcessRefund(amount As Decimal, originalPayment As PaymentGatewayManager.PaymentData, reference As String) As Boolean
        ' A refund sends the original payment's ProviderReference when there is one. For example,
        ' an original with ProviderReference "R1" sends "R1", while a Nothing original or an empty
        ' ProviderReference sends the reference argument.
        Return Ejecutar(PaymentGatewayManager.Operacion.Devolucion, amount, If(originalPayment Is Nothing OrElse String.IsNullOrEmpty(originalPayment.ProviderReference), reference, originalPayment.ProviderReference))
    End Function

    ''' <summary>
    ''' Sends the operation and reads the answer: result code "0" is accepted.
    ''' </summary>
    Private Function Ejecutar(operacion As PaymentGatewayManager.Operacion, importe As Decimal, referencia As String) As Boolean
        ' A new result replaces the previous one on every call, so CurrentResult and
        ' GetStatusMessage always describe the latest operation. Completed starts False and stays
        ' False unless the reply sets it.
        _result = New PaymentGatewayManager.PaymentData With {.GatewayType = PaymentGatewayManager.TipoPasarela.ClearOne, .Operation = operacion, .Amount = importe, .Reference = referencia, .OperationDate = DateTime.Now}
        _printer?.PrintOperation(operacion, importe)
        Try
            ' The reply is a positional array. Its first element is the result code and the later
            ' ones are optional.
            Dim campos() As String = _client.Enviar(operacion, importe, referencia)
            ' An empty or Nothing array throws here. The Catch below then records the failure, and
            ' Completed stays False.
            _result.ResponseCode = campos(0)
            ' Only the fields that are present get copied. For example, a three-element reply sets
            ' AuthCode and CardNumber but leaves ResponseText and ProviderReference as Nothing.
            If campos.Length > 1 Then _result.AuthCode = campos(1)
            If campos.Length > 2 Then _result.CardNumber = campos(2)
            If campos.Length > 3 Then _result.ResponseText = campos(3)
            If campos.Length > 4 Then _result.ProviderReference = campos(4)
            ' Exact string match: only "0" counts as accepted, so "00" or " 0" is treated as a
            ' refusal.
            _result.Completed = (campos(0) = "0")
            ' If the reply had fewer than four fields, ResponseText is Nothing, so ErrorText is
            ' Nothing too and GetStatusMessage returns "".
            If Not _result.Completed Then _result.ErrorText = _result.ResponseText
        Catch ex As Exception
            _log.AnyadirMensaje(String.Format("CLEARONE: {0}", ex.Message))
            _result.ErrorText = ex.Message
        End Try
        ' The printer is told the outcome only after the result has been filled in or the error
        ' recorded, so GetStatusMessage reflects this call.
        _printer?.ReportStatus(_result.Completed, GetStatusMessage())
        Return _result.Completed
    End Function

    Public Overrides Function GetStatusMessage() As String
        ' Returns "" before any operation has run. On success it returns ResponseText, which may
        ' itself be Nothing. On failure it returns ErrorText, or "" when that is Nothing.
        If _result Is Nothing Then Return ""
        If _result.Completed Then Return _result.ResponseText
        Return If(_result.ErrorText, "")
    End Function

    Public Overrides Function IsConnected() As Boolean
        ' Calls Conectar on every check, so asking whether the gateway is connected also attempts
        ' a connection.
        Return _client.Conectar()
    End Function

    ''' <summary>
    ''' The ClearOne service drives its own card reader.
    ''' </summary>
    Protected Overrides Sub SetCardReaderEnabled(enabled As Boolean)
    End Sub
End Class

Partial Public Class TerminalGateway
    Inherits GatewayBase

    Private _printer As IDevicePrinter
    Private _address As String
    Private _terminalNumber As Integer ' numero de terminal
    Private _result As PaymentGatewayManager.PaymentData
    Private _gatewayType As PaymentGatewayManager.TipoPasarela
    Private _log As CapaUtil.ILog

    Private _posClient As EcopayPosClient
    Private _isConnected As Boolean
    Private _disposedValue As Boolean

    <Serializable()>
    Private Enum enumErrorStatusTicket
        Approved_Processed = 0
        SystemError = 909
        SystemNotavailable = 912
        InvalidMAC = 916
        Invalidlocalterminaldatetime = 948
        Offlineprocessinginterminal = 100
        DeclinedExpiredcard = 101
        Declined = 105
        DeclinedPINlimitexceeded = 106
        DeclinedIncorrectPIN = 117
        DeclinedInvalidPINblock = 126
        DeclinedInvalidcipheredcarddata = 127
        DeclinedNotsupportedcard = 180
        NotProcessed = 201
    End Enum



    ''' <summary>
    ''' The POS terminal service at Servidor ("host" or "host:port"); isAndroid when it is the
    ''' handheld's.
    ''' </summary>
    Public Sub New(ByVal Servidor As String, ByVal isAndroid As Boolean, ByVal log As CapaUtil.ILog)
        _address = Servidor
        _log = log
        ' The isAndroid flag only decides which gateway type is reported. Both cases use the same
        ' EcopayPosClient.
        _gatewayType = If(isAndroid, PaymentGatewayManager.TipoPasarela.EcopaynetDesdeAndroid, PaymentGatewayManager.TipoPasarela.EcopaynetDesdeTPV)
        _posClient = New EcopayPosClient(Servidor, log)
    End Sub

    Public Overrides ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela
        Get
            Return _gatewayType
        End Get
    End Property

    Public Overrides WriteOnly Property Printer As IDevicePrinter
        Set(value As IDevicePrinter)
            _printer = value
        End Set
    End Property

    Public Overrides ReadOnly Property CurrentResult As PaymentGatewayManager.PaymentData
        Get
            Return _result
        End Get
    End Property

    Public Overrides Function ProcessPayment(amount As Decimal, reference As String) As Boolean
        ' The device call is passed as a lambda so that Ejecutar can create the result and notify
        ' the printer first. Running it inside Ejecutar's Try also means any exception it throws
        ' is caught there.
        Return Ejecutar(PaymentGatewayManager.Operacion.Venta, amount, reference, Function() _posClient.Sale(amount, reference))
    End Function

    Public Overrides Function ProcessRefund(amount As Decimal, originalPayment As PaymentGatewayManager.PaymentData, reference As String) As Boolean
        ' With no original payment, an empty string is sent as the original operation number.
        Dim original As String = If(originalPayment Is Nothing, "", originalPayment.OperationNumber)
        Return Ejecutar(PaymentGatewayManager.Operacion.Devolucion, amount, reference, Function() _posClient.Refund(amount, original, reference))
    End Function

    ''' <summary>
    ''' Reads the terminal's answer: status 0 (Approved_Processed) is an accepted operation, any other
    ''' is the refusal its enumErrorStatusTicket member names.
    ''' </summary>
    Private Function Ejecutar(operacion As PaymentGatewayManager.Operacion, importe As Decimal, referencia As String, llamada As Func(Of Newtonsoft.Json.Linq.JObject)) As Boolean
        _result = New PaymentGatewayManager.PaymentData With {.GatewayType = _gatewayType, .Operation = operacion, .Amount = importe, .Reference = referencia, .OperationDate = DateTime.Now}
        _printer?.PrintOperation(operacion, importe)
        Try
            Dim respuesta As Newtonsoft.Json.Linq.JObject = llamada()
            ' Any reply at all marks the terminal as reachable, including a refusal. Only an
            ' exception clears the flag.
            _isConnected = True
            Dim estado As Integer = CInt(If(respuesta("status"), 0))
            _result.ResponseCode = estado.ToString()
            ' A listed code becomes its member name, for example 105 gives "Declined". An unlisted
            ' code gives its digits.
            _result.ResponseText = CType(estado, enumErrorStatusTicket).ToString()
            _result.AuthCode = CStr(respuesta("authorisationCode"))
            _result.Ticket = _result.AuthCode
            _result.CardNumber = CStr(respuesta("cardNumber"))
            _result.OperationNumber = CStr(respuesta("operation"))
            ' ProviderReference copies the operation number. This gateway's ProcessRefund reads
            ' OperationNumber from the original payment.
            _result.ProviderReference = _result.OperationNumber
            _result.ResponseDetail = CStr(respuesta("message"))
            _result.Completed = (estado = enumErrorStatusTicket.Approved_Processed)
            ' Uses the terminal's own message when there is one, otherwise the status name. For
            ' example, status 117 with no message gives "DeclinedIncorrectPIN".
            If Not _result.Completed Then _result.ErrorText = If(_result.ResponseDetail, _result.ResponseText)
        Catch ex As Exception
            _isConnected = False
            _log.AnyadirMensaje(String.Format("ECOPAY POS {0}: {1}", _address, ex.Message))
            _result.ErrorText = ex.Message
        End Try
        _printer?.ReportStatus(_result.Completed, GetStatusMessage())
        Return _result.Completed
    End Function

    Public Overrides Function GetStatusMessage() As String
        If _result Is Nothing Then Return ""
        If _result.Completed Then Return _result.ResponseText
        Return If(_result.ErrorText, "")
    End Function

    Public Overrides Function IsConnected() As Boolean
        ' Refreshes the cached flag from the client, so it also corrects the value that Ejecutar
        ' last set.
        _isConnected = _posClient.IsAvailable()
        Return _isConnected
    End Function

    ''' <summary>
    ''' The terminal drives its own card reader.
    ''' </summary>
    Protected Overrides Sub SetCardReaderEnabled(enabled As Boolean)
    End Sub

    Public Overrides Sub Dispose()
        ' The POS client is disposed before the base class gets its turn.
        _posClient.Dispose()
        MyBase.Dispose()
    End Sub
End Class
