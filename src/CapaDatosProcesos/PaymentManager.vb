' Holds the state for a payment gateway session: a Visa Paylink configuration row, a printer row,
' payment data and a log, plus events and matching private callback fields for completion, a
' Boolean result and text messages. Dispose only sets the disposed flag.
Imports BdpDojo
Imports CapaDatos
Imports CapaDatos.DsConfigPasarelaPago
Imports CapaDatos.DsImpresoras
Imports CapaUtil
Imports PasarelasModel
Imports System.Runtime.CompilerServices
Imports CapaDatos_Gestion
Imports ControlFiscal

Partial Public Class PaymentManager
    Implements IDisposable

    Private configVisa As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow

    Private impresora As CapaDatos.DsImpresoras.ImpresorasRow

    Private paymentData As PaymentGatewayManager.PaymentData
    Private log As CapaUtil.ILog
    Private disposedValue As Boolean

    Public Event Completed As CompletedHandler
    Public Event ResultReceived As ResultHandler
    Public Event MessageReceived As MessageHandler
    ''' <summary>
    ''' These private callbacks use the same delegate types as the three public events, so one
    ''' handler signature fits either route.
    ''' </summary>
    Private completedCallback As CompletedHandler
    Private resultCallback As ResultHandler
    Private messageCallback As MessageHandler

    Private busy As Boolean
    Public Property IsActive As Boolean

    ''' <summary>
    ''' Only the values 1 and 4 are named, so other integer values have no member here.
    ''' </summary>
    Private Enum ManualState
        Started = 1
        Finished = 4
    End Enum

    Public Structure OperationData
        Public Id As Integer
        Public Code As String
        Public Description As String
        Public Operation As PaymentGatewayManager.Operacion
        Public [Date] As Date
        Public Reference As String
        Public Authorization As String
        Public Amount As Decimal
        Public Approved As Boolean
        Public Response As String
    End Structure

    Public Delegate Sub CompletedHandler()
    Public Delegate Sub ResultHandler(value As Boolean)
    Public Delegate Sub MessageHandler(message As String)


    Public Sub Dispose() Implements IDisposable.Dispose
        disposedValue = True
    End Sub
End Class
