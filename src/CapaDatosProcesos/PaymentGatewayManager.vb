Imports System.Collections.Generic
Imports System.Drawing.Printing
Imports System.Net.Http
Imports System.Runtime.InteropServices.WindowsRuntime
Imports System.ServiceModel.Security.Tokens
Imports System.Text
Imports System.Xml.XPath
Imports System.Xml.Xsl
Imports VellaLio.Taxes.Shared.ViewModels
Imports VellaLio.Taxes.SharedBdpNet.BdpAPI.Infrastructure.Services.Message.V2
Imports AlvaLio
Imports CapaDatos
Imports CapaDatos.FramesBdpVentaWeb
Imports CapaDatos.Utiles.Stocks
Imports CapaDatos_Comunicaciones
Imports CapaDatos_Gestion
Imports DominioCustomerAndFood_TPV
Imports PasarelasModel

''' <summary>
''' Manejador común a los diferentes tipos de pasarelas
''' 
''' Al estar consolidado ya el cenit-visapaylink y con la aparición de un nuevo tipo de pasarela, se crea
''' este manejador que busca poner el lenguaje común y ordenar las peticiones para atender las distintas
''' pasarelas.
''' </summary>
''' <remarks></remarks>
Public Partial Class PaymentGatewayManager
    Implements IDisposable
    ''' <summary>
    ''' Acumulador de mensaje con el resultado de la operación en pasarela (mensaje error, mensaje a mostrar...)
    ''' </summary>
    ''' <remarks></remarks>
    Private resultMessage As String = ""
    Private ReadOnly messageEmitter As CapaUtil.IEmisorMensajes

    ''' <summary>
    ''' Cada servidor se subcribe a uno de los tipos de pasarela que puede existir
    ''' </summary>
    ''' <remarks></remarks>
    Private gatewaysByType As Dictionary(Of TipoPasarela, PaylinkGatewayBase)
    Private gateways As List(Of PaylinkGatewayBase)

    Private configRow As DsConfigPasarelaPago.Config_VisaPaylinkRow
    Private disposedValue As Boolean

    Public ReadOnly Property PaylinkConfig() As DsConfigPasarelaPago.Config_VisaPaylinkRow
        Get
            ' Returns the row object itself, not a copy, so changes a caller makes to it are seen
            ' here.
            Return configRow
        End Get
    End Property
    ''' <summary>
    ''' None is 0, the value a ResultState field holds before it is set.
    ''' </summary>
    Public Enum ResultState As Integer
        None
        Pending
        Accepted
        Rejected
    End Enum
    Public Class PaymentData

        ''' <summary>
        ''' Left unset, this is 0, which is PayTef, not NoDefinida.
        ''' </summary>
        Public GatewayType As TipoPasarela
        Public Operation As Operacion
        Public Amount As Decimal
        Public OperationDate As DateTime
        Public Completed As Boolean

        Public Reference As String
        Public AuthCode As String
        Public CardNumber As String
        Public MerchantId As String
        Public Description As String

        Public Items As List(Of ItemRecord2)

        Public Sub New()
            Completed = False
        End Sub
        Public ReadOnly Property IsFinished() As Boolean
            Get
                ' Completed alone is not enough: at least one of Reference, CardNumber or
                ' MerchantId must also be set. In Visual Basic, Nothing <> "" is False, so a field
                ' never assigned counts as empty.
                Return Completed AndAlso (Reference <> "" OrElse CardNumber <> "" OrElse MerchantId <> "")
            End Get
        End Property

        ''' <summary>
        ''' New does not create this, so it stays Nothing until assigned; check before appending.
        ''' </summary>
        Public ReceiptText As Text.StringBuilder

        Public ResponseCode As String
        Public ResponseText As String
        Public ResponseDetail As String
        Public ErrorText As String
        Public Ticket As String
        Public CustomerName As String

        '' Funcionalidad añadida para TefHttp
        Public IsOffline As Boolean
        Public IsManual As Boolean
        Public ProviderReference As String
        Public IsPrinted As Boolean
        Public Language As String
        Public Token As String


        '' Info Hosteleria
        Public Signature As String
        Public ShopCode As String
        Public OperatorName As String
        Public ShopName As String
        Public TableName As String
        Public TerminalName As String
        Public Invoice As String
        Public Phone As String
        Public Email As String
        Public Address As String
        ''Paralelizar sofa
        ''No utilizar la misma Factura Stocks(ShopName) para todos los pagos.***** Los datos de esta transacciones se utilizan en sofa con las nuevas firmas
        Public City As String
        Public Province As String
        Public Country As String
        Public Extra1 As String
        Public Extra2 As String
        Public Retries As Integer  '' -1 Venta, 1 Devolucio
        Public Notes As String
        'SMC-11319: Añadir identificador único de pago NSofa
        Public Comment As String

        '' Datos de la tarjeta que devuelve el terminal
        Public OperationNumber As String
        Public TerminalId As String
        Public EntryMode As String
        Public VerificationMethod As String
        Public CardLabel As String
        Public ReceiptPrinted As Boolean
    End Class

    ''' <summary>
    ''' Starts at 1, so the default 0 of an Operacion field that was never set names no operation.
    ''' </summary>
    Public Enum Operacion As Short
        Venta = 1
        Devolucion
        Preautorizacion
        Confirmacion
    End Enum

    ''' <summary>
    ''' Numbers are fixed by hand and declared out of order (EcopaynetDesdeTPV is 3); 10, 13 to 19,
    ''' 22 and 23 have no member. Changing a number changes what an existing value means.
    ''' </summary>
    <Serializable()>
    Public Enum TipoPasarela As Short
        PayTef = 0
        ePOMo = 1
        AndorraORX = 2
        CyteviaPay = 4
        TPVPC = 5
        GlobalPaymentDesdeTPV = 6
        GlobalPaymentDesdeAndroid = 7
        PaytefHTTPDesdeTPV = 8
        PaytefHTTPDesdeAndroid = 9
        EcopaynetDesdeTPV = 3
        EcopaynetDesdeAndroid = 11
        ClearOne = 12
        VivawalletDesdeTpv = 20
        VivawalletDesdeAndroid = 21
        DojoPAC = 24
        DojoPAT = 25
        Prosegur = 26
        DojoPocketSoloAndroid = 27
        GlobalPaymentAgnosticaTPV = 28
        GlobalPaymentAgnosticaAndroid = 29
        HoneiTPV = 30
        HoneiAndroid = 31
        ' The PayComet virtual POS (PayJar) whose transactions FormsBasicos's gateway settings list; no
        ' file gives its stored value, so it takes the next free one.
        PayComet_PayJarVPos = 32
        PasarelaAutogestionadaAndroid = 50
        VivawalletConfigGeneric = 200
        ' Lo utilizo para el PVP
        NoDefinida = 100
    End Enum


    ''' <summary>
    ''' The name of the operation as the receipts print it, in capitals when Mayusculas.
    ''' </summary>
    Public Shared Function GetOperationText(ByVal Tipo As Operacion, ByVal Mayusculas As Boolean) As String
        Dim Texto As String
        Select Case Tipo
            Case Operacion.Venta
                Texto = "Venta"
            Case Operacion.Devolucion
                Texto = "Devolución"
            Case Operacion.Preautorizacion
                Texto = "Preautorización"
            Case Operacion.Confirmacion
                Texto = "Confirmación"
            Case Else
                Texto = ""
        End Select
        If Mayusculas Then Return Texto.ToUpper
        Return Texto
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not disposedValue Then
            If gateways IsNot Nothing Then
                For Each gateway As PaylinkGatewayBase In gateways
                    gateway.Dispose()
                Next
            End If
            disposedValue = True
        End If
    End Sub

End Class
