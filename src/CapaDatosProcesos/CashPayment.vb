Partial Public Class CashPayment
    Implements IPaymentContext

    'Importes de movimientos
    Private _importe As Decimal
    Private _saldo As Decimal
    Private _descripcion As String

    ''' <summary>
    ''' Per instance here, unlike the constant in ExactPayment and TicketPayment.
    ''' </summary>
    Private _permitirCambio As Boolean      'Permitir Cambio. Generalmente se puede cambiar.
    Private _fechaActualizable As Boolean      'Fecha Actualizable?

    ''' <summary>
    ''' The terminal's payment method this payment is taken in.
    ''' </summary>
    Private ReadOnly _formaPago As CapaDatos.DsParametrosTpv.FormasDePagoRow
    Private ReadOnly _dialogos As IPosDialogs

    ''' <summary>
    ''' A payment in FormaPago: change is given unless the method is marked without change.
    ''' </summary>
    Public Sub New(ByVal FormaPago As CapaDatos.DsParametrosTpv.FormasDePagoRow, ByVal Dialogos As IPosDialogs)
        _formaPago = FormaPago
        _dialogos = Dialogos
        _descripcion = If(FormaPago.IsNull("Descripcion"), "", FormaPago.Descripcion.Trim())
        _permitirCambio = FormaPago.IsNull("FP_SinCambio") OrElse Not FormaPago.FP_SinCambio
        _fechaActualizable = True
    End Sub

    ''' <summary>
    ''' The payment method's code.
    ''' </summary>
    Public ReadOnly Property Total As Decimal Implements IPaymentContext.Total
        Get
            Return _formaPago.Codigo
        End Get
    End Property

    ''' <summary>
    ''' The method the payment is recorded in: its destination method when it has one.
    ''' </summary>
    Public ReadOnly Property Tendered As Decimal Implements IPaymentContext.Tendered
        Get
            If _formaPago.IsNull("FormaPago_Destino") OrElse _formaPago.FormaPago_Destino = 0 Then Return _formaPago.Codigo
            Return _formaPago.FormaPago_Destino
        End Get
    End Property

    Public ReadOnly Property Currency As String Implements IPaymentContext.Currency
        Get
            If _formaPago.IsNull("Activar_Divisa_Gibraltar") OrElse Not CBool(_formaPago("Activar_Divisa_Gibraltar")) Then Return ""
            Return "GBP"
        End Get
    End Property

    Public ReadOnly Property SpecialType As CapaUtil.ModTiposTpv.TiposFPEspeciales Implements IPaymentContext.SpecialType
        Get
            If _formaPago.IsNull("Tipo_FP") Then Return CapaUtil.ModTiposTpv.TiposFPEspeciales.SinEspecificar
            Return CType(CShort(_formaPago.Tipo_FP), CapaUtil.ModTiposTpv.TiposFPEspeciales)
        End Get
    End Property

    ''' <summary>
    ''' True when taking the payment opens the drawer.
    ''' </summary>
    Public ReadOnly Property IsRefund As Boolean Implements IPaymentContext.IsRefund
        Get
            Return _formaPago.IsNull("NoAbrirCajon") OrElse Not CBool(_formaPago("NoAbrirCajon"))
        End Get
    End Property

    Public ReadOnly Property IsCredit As Boolean Implements IPaymentContext.IsCredit
        Get
            Return Not _formaPago.IsNull("Recibo_Bancario") AndAlso _formaPago.Recibo_Bancario
        End Get
    End Property

    Public ReadOnly Property IsDeferred As Boolean Implements IPaymentContext.IsDeferred
        Get
            Return SpecialType = CapaUtil.ModTiposTpv.TiposFPEspeciales.PagoDiferido
        End Get
    End Property

    Public ReadOnly Property IsTaxable As Boolean Implements IPaymentContext.IsTaxable
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property IsRounded As Boolean Implements IPaymentContext.IsRounded
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property Mode As IPaymentContext.PaymentMode Implements IPaymentContext.Mode
        Get
            Return If(_permitirCambio, IPaymentContext.PaymentMode.Cash, IPaymentContext.PaymentMode.Card)
        End Get
    End Property

    ''' <summary>
    ''' No confirmation is asked for a plain payment.
    ''' </summary>
    Public ReadOnly Property Reference As String Implements IPaymentContext.Reference
        Get
            Return ""
        End Get
    End Property

    Public ReadOnly Property IsConfirmed As Boolean Implements IPaymentContext.IsConfirmed
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' One paid line of Importe. Handed over beyond it becomes change when the method gives
    ''' change; otherwise only Importe is taken.
    ''' </summary>
    Public Function QueryCharges(Importe As Decimal, ImporteEntregado As Decimal, ImportePendiente As Decimal) As List(Of PaymentLine) Implements IPaymentContext.QueryCharges
        _importe = Importe
        _saldo = ImportePendiente - Importe
        Dim Entregado As Decimal = If(_permitirCambio AndAlso ImporteEntregado > Importe, ImporteEntregado, Importe)
        Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = _formaPago.Codigo, .Discount = Importe, .Total = Entregado,
                                                                       .Change = Entregado - Importe, .Description = _descripcion, .IsPaid = True, .Code = ""}}
    End Function

    ''' <summary>
    ''' One line giving Importe back in this method (a refund of an earlier payment).
    ''' </summary>
    Public Function QueryCardPayments(Importe As Decimal, Referencia As String, CodAutorizacion As String) As List(Of PaymentLine) Implements IPaymentContext.QueryCardPayments
        _importe = -Importe
        Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = _formaPago.Codigo, .Discount = -Importe, .Total = -Importe,
                                                                       .Description = _descripcion, .IsPaid = True, .IsRefund = True, .Code = ""}}
    End Function

    ''' <summary>
    ''' One paid line of Importe charged to the account Cuenta.
    ''' </summary>
    Public Function QueryAccountMovements(Cuenta As String, Importe As Decimal) As List(Of PaymentLine) Implements IPaymentContext.QueryAccountMovements
        _importe = Importe
        Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = _formaPago.Codigo, .Discount = Importe, .Total = Importe,
                                                                       .Description = Cuenta, .IsPaid = True, .Code = ""}}
    End Function

End Class
