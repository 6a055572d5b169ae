' Holds the state of a form that takes in a payment gateway's answer: the operation and original
' operation, sale and refund amounts, a date, a points amount, configuration and printer rows,
' request and response PaymentData, TEF HTTP address, terminal and order identifiers, and flags
' for busy, closing, manual and points payment.
Imports System.Drawing.Printing
Imports System.Security.AccessControl
Imports System.Xml.XPath
Imports AEAT
Imports AlvaLio
Imports CapaDatos
Imports CapaDatos.FramesBdpVentaWeb
Imports CapaDatos_Comunicaciones
Imports CapaDatos_Gestion
Imports CapaRecursos
Imports CapaUtil
Imports DominioCustomerAndFood_TPV
Imports ControlFiscal
Imports CapaUtil.BBDD
Imports PasarelasModel
Imports CapaDatos.Utiles.Stocks

''' <summary>
''' GUI para recoger la respuesta de la pasarela visaPayLink
''' </summary>
Partial Public Class PaymentResultForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private operation As PaymentGatewayManager.Operacion
    Private originalOperation As PaymentGatewayManager.Operacion

    Private amount As Decimal
    Private refundAmount As Decimal


    Private operationDate As Date
    Private pointsAmount As Decimal

    Private configRow As DsConfigPasarelaPago.Config_VisaPaylinkRow
    Private printerRow As DsImpresoras.ImpresorasRow
    Private isBusy As Boolean


    Private requestData, responseData As PaymentGatewayManager.PaymentData
    ''TefHTTP
    Private tefAddress As String
    Private tefTerminalId As String
    Private tefOrderId As String


    Private isClosing As Boolean
    Private isManual As Boolean

    Private payWithPoints As Boolean

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in this class attach to the manager's events,
    ''' and assigning another instance moves those handlers to it.
    ''' </summary>
    Private WithEvents payManager As PaymentManager
    Private lastMessage As String


    Private selectedBackColor, selectedForeColor, selectedBorderColor As Color
    Private normalBackColor, normalForeColor, normalBorderColor As Color
    Private isLoaded As Boolean
    Private log As ILog
    Private ownerWindow As IWin32Window

End Class
