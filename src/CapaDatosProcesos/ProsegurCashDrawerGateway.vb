' Holds the state of a GatewayBase payment gateway built around an automatic cash-drawer client.
' The client is declared WithEvents, so its events can be handled in this class.
Imports CapaDatos_Gestion
Imports CapaDatosProcesos.PasarelasPago.Impresion
Imports CapaUtil
Imports PasarelasModel
Imports System.Net.Http
Imports BrabeRo
Imports BrabeRo.utiles
Imports LantaZa
Imports Perifericos.CajonAutomatico

Public Class ProsegurCashDrawerGateway
    Inherits GatewayBase

    'CAJON AUTOMÁTICO
    Private WithEvents ClienteCajon As Prosegur.ClienteProsegur

    ''' <summary>
    ''' _modo and both receipt print types are ReadOnly, so they can be set only in a constructor.
    ''' </summary>
    Private ReadOnly _modo As Integer
    ''' <summary>
    ''' The operation, amount, printer and result stay writable, so they can change during the
    ''' gateway's lifetime.
    ''' </summary>
    Private _operacion As PaymentGatewayManager.Operacion
    Private _importe As Decimal
    Private ReadOnly _tipoImpresionCliente As TipoImpresionUnReciboEnVenta
    Private ReadOnly _tipoImpresionComercio As TipoImpresionUnReciboEnVenta
    Private _impresora As IDevicePrinter
    Private _resultado As PaymentGatewayManager.PaymentData

End Class
