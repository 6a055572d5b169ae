' The rest of the handhelds' order handler: its start on a handheld client and its name.
Partial Public Class ComandaCommandHandler

    ''' <summary>
    ''' The client goes to CommandTransport, which keeps it as Client and sets UTF-8 as the
    ''' encoding.
    ''' </summary>
    Public Sub New(ByVal Cliente As TicketPrinter)
        MyBase.New(Cliente)
    End Sub

    ''' <summary>
    ''' The name this handler answers with, where the main screen's handler gives Principal.
    ''' </summary>
    Public Overrides ReadOnly Property ProtocolName As String
        Get
            Return "Comanda"
        End Get
    End Property

End Class

''' <summary>
''' The questions a payment's check asks, put to the handheld the order handler serves. No file
''' holds the handheld's connection to ask them, so none is confirmed: each is answered no (or
''' cancelled) and told to the handheld as a message.
''' </summary>
Public Class PaymentValidationListener
    Implements CapaDatosProcesos.IPosDialogs

    ''' <summary>
    ''' Its Messages list receives each question asked here, in the same list as the handler's own
    ''' messages, and it grows for the handler's lifetime.
    ''' </summary>
    Private ReadOnly _handler As ComandaCommandHandler

    Public Sub New(ByVal Handler As ComandaCommandHandler)
        _handler = Handler
    End Sub

    ''' <summary>
    ''' Every question is routed through here: the text is recorded as a message and the answer is
    ''' always no. So ConfirmPayment and ConfirmRefund, which set Cancelar to Not the answer, always
    ''' cancel, because Not False gives True.
    ''' </summary>
    Private Function Preguntar(ByVal Texto As String) As Boolean
        _handler.Messages.Add(Texto)
        Return False
    End Function

    ''' <summary>
    ''' No customer can be picked: Objeto is left as passed, no change is reported, and no message
    ''' is recorded.
    ''' </summary>
    Public Sub SelectCustomer(DndOrigen As CapaDatosProcesos.PaymentDistributor, ByRef Objeto As CapaDatosProcesos.DocumentHeader, ByRef huboCambios As Boolean) Implements CapaDatosProcesos.IPosDialogs.SelectCustomer
        huboCambios = False
    End Sub

    Public Sub ConfirmCustomerChange(DndOrigen As CapaDatosProcesos.PaymentDistributor, Objeto As CapaDatosProcesos.DocumentHeader, ByRef ObjetoEnVenta As CapaDatosProcesos.DocumentHeader, ByRef huboCambios As Boolean) Implements CapaDatosProcesos.IPosDialogs.ConfirmCustomerChange
        huboCambios = False
    End Sub

    Public Function AskConfirmation(Etiqueta As String) As Boolean Implements CapaDatosProcesos.IPosDialogs.AskConfirmation
        Return Preguntar(Etiqueta)
    End Function

    Public Function ShowQuestion(MensajeDescriptivo As String, IconoAviso As MessageBoxIcon) As Boolean Implements CapaDatosProcesos.IPosDialogs.ShowQuestion
        Return Preguntar(MensajeDescriptivo)
    End Function

    ''' <summary>
    ''' The amount is not shown; only Motivo reaches the message list.
    ''' </summary>
    Public Function ConfirmAmount(Total As Decimal, Motivo As String) As Boolean Implements CapaDatosProcesos.IPosDialogs.ConfirmAmount
        Return Preguntar(Motivo)
    End Function

    Public Function ValidateAmount(Total As Decimal, Motivo As String) As Boolean Implements CapaDatosProcesos.IPosDialogs.ValidateAmount
        Return Preguntar(Motivo)
    End Function

    ''' <summary>
    ''' No window exists to own a dialog, so callers get Nothing.
    ''' </summary>
    Public Function GetOwnerWindow() As IWin32Window Implements CapaDatosProcesos.IPosDialogs.GetOwnerWindow
        Return Nothing
    End Function

    ''' <summary>
    ''' codigoPrecio is left as passed and nothing counts as selected.
    ''' </summary>
    Public Sub RequestPin(ByRef codigoPrecio As String, ByRef seleccionado As Boolean) Implements CapaDatosProcesos.IPosDialogs.RequestPin
        seleccionado = False
    End Sub

    Public Sub ConfirmPayment(TasaDolar As Decimal, etiqueta As String, ByRef Cancelar As Boolean) Implements CapaDatosProcesos.IPosDialogs.ConfirmPayment
        Cancelar = Not Preguntar(etiqueta)
    End Sub

    Public Sub ConfirmRefund(TasaEURO As Decimal, etiqueta As String, ByRef Cancelar As Boolean) Implements CapaDatosProcesos.IPosDialogs.ConfirmRefund
        Cancelar = Not Preguntar(etiqueta)
    End Sub

    ''' <summary>
    ''' Card payment details are cancelled outright without recording any message, unlike the
    ''' questions routed through Preguntar.
    ''' </summary>
    Public Sub PromptPaymentDetails(ByRef datosReparto As CapaDatosProcesos.CardPayments.CardRequest, ByRef punteosSeleccionados As CapaDatosProcesos.CardResponse, ByRef Cancelar As Boolean, MotivoDelCambio As CapaDatosProcesos.CardPayments.CardOptions) Implements CapaDatosProcesos.IPosDialogs.PromptPaymentDetails
        Cancelar = True
    End Sub

    ''' <summary>
    ''' Only the transaction code is written back, as an empty string; Observaciones keeps whatever
    ''' the caller passed, and no message is recorded.
    ''' </summary>
    Public Sub ShowVisaPaylinkDialog(Operacion As CapaDatosProcesos.PaymentGatewayManager.Operacion, Importe As Decimal, ImporteIngresado As Decimal, Referencia As String, CodAutorizacion As String,
                                     linea As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow, conReferencia As Boolean,
                                     ByRef codigoTransaccion As String, ByRef Observaciones As String) Implements CapaDatosProcesos.IPosDialogs.ShowVisaPaylinkDialog
        codigoTransaccion = ""
    End Sub

End Class
