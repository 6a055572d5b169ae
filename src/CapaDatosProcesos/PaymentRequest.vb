Imports CapaUtil

Public Class PaymentRequest

    Public Amount As Decimal
    ''' <summary>
    ''' Date is bracketed because it is a VB type keyword.
    ''' </summary>
    Public [Date] As Date

    Public Tip As Decimal
    Public IsDeferred As Boolean
    Public Surcharge As Decimal

    Public Reference As String
    Public Description As String

    Public DocumentType As ModTiposTpv.TiposDocumento
    Public IsPrinted As Boolean
    Public IsSigned As Boolean
    Public CustomerCode As String
    Public CardNumber As String
    ''' <summary>
    ''' Status defaults to Open (0) on a new request.
    ''' </summary>
    Public Status As TicketStatus

    Public _ticket As PosTerminalConfig
    Public _session As TerminalSeriesCatalog
    Public _customer As SalesDocumentBase
    Public Balance As Decimal
    ''' <summary>
    ''' Assigning a DataTable copies the reference, not the rows, so changes show for every holder.
    ''' </summary>
    Public PaymentMethods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable
    Public AllowCash As Boolean
    Public AllowCard As Boolean
    Public Rounding As Decimal
    Public IsTest As Boolean
    Public _terminal As CashDrawer

    Public Fee As Decimal
    Public Total As Decimal
    Public Notes As String

    Public _receipt As PinPadClient
    Public _operation As PaymentGatewayManager
    Public _printer As GatewayManager
    Public _options As LoyaltyProviderBase

    Public DocumentPayment As CapaDatos.DsDocumentos.Documentos_PagosRow

    ''' <summary>
    ''' The order being paid; the confirmed payments are written into its payment rows.
    ''' </summary>
    Public Order As Order2

    ''' <summary>
    ''' A charge or an order payment still pending at a payment gateway; while one is set, payments
    ''' must go through that gateway.
    ''' </summary>
    Public PendingCharge As CapaDatos.DsDocumentos.Documentos_PagosRow
    Public PendingOrder As CapaDatos.DsComandas.Comandas_PagosRow

    Public _dialogs As IPosDialogs

End Class

''' <summary>
''' Stored as Short (16-bit); None is 0, the default value.
''' </summary>
Public Enum ErrorCode3 As Short
    None = 0
    Timeout = 1
    Cancelled = 2
    Declined = 3
    InvalidCard = 4
    Expired = 5
    NetworkError = 6
    InsufficientFunds = 7
    Blocked = 8
    Unknown = 9

End Enum
