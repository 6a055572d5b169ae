' Declares the fields this partial form shares across its parts: the pin-pad device, current and
' last operations, amounts, request and response data, receipt and message text, saved colours, a
' close flag and the parent window.
Imports CapaRecursos
Imports CapaUtil.TraduceHelper

Imports CapaUtil
Imports Perifericos
Imports System.Drawing

Imports System.Web.Services.Description

Partial Public Class VisaCyteviaPayForm

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to the device's events,
    ''' and assigning a new instance moves those handlers to it.
    ''' </summary>
    Private WithEvents PinPad As HAL_CyteviaPayDesk

    Private _operation As PaymentGatewayManager.Operacion
    Private _lastOperation As PaymentGatewayManager.Operacion

    Private _amount As Decimal
    Private _pendingAmount As Decimal
    Private _operationDate As DateTime

    Private _totalAmount As Decimal

    Private _paylinkConfig As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow

    Private _printer As CapaDatos.DsImpresoras.ImpresorasRow

    Private _cardMode As Boolean

    Private _requestData As PaymentGatewayManager.PaymentData
    Private _responseData As PaymentGatewayManager.PaymentData
    Private _reference As String
    Private _timestamp As DateTime
    Private _receipt As String
    Private _message As String
    Private _finished As Boolean

    Private _defaultBackColor As Drawing.Color
    Private _defaultForeColor As Drawing.Color
    ''' <summary>
    ''' Starts True, so closing is allowed until other code clears it.
    ''' </summary>
    Private _canClose As Boolean = True

    Private _parentWindow As System.Windows.Forms.IWin32Window

    ''' <summary>
    ''' The property is write-only, so the stored window can only be read through _parentWindow.
    ''' </summary>
    Public WriteOnly Property ParentWindow As System.Windows.Forms.IWin32Window
        Set(value As System.Windows.Forms.IWin32Window)
            _parentWindow = value
        End Set
    End Property

End Class
