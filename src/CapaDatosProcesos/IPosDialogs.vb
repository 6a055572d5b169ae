''' <summary>
''' The dialogs that payment and sales logic asks the point-of-sale screen to show. Results come
''' back as Boolean returns or through ByRef arguments: the chosen customer and whether it changed,
''' a price code, a Cancelar flag, the card request and the selected response, or a transaction code
''' and notes from the Visa Paylink dialog.
''' </summary>
Public Interface IPosDialogs

    Sub SelectCustomer(DndOrigen As PaymentDistributor, ByRef Objeto As DocumentHeader, ByRef huboCambios As Boolean)
    Sub ConfirmCustomerChange(DndOrigen As PaymentDistributor, Objeto As DocumentHeader, ByRef ObjetoEnVenta As DocumentHeader, ByRef huboCambios As Boolean)

    Function AskConfirmation(Etiqueta As String) As Boolean
    Function ShowQuestion(MensajeDescriptivo As String, IconoAviso As System.Windows.Forms.MessageBoxIcon) As Boolean
    Function ConfirmAmount(Total As Decimal, Motivo As String) As Boolean
    Function ValidateAmount(Total As Decimal, Motivo As String) As Boolean

    ''' <summary>
    ''' Gives the window that owns the dialogs, since WinForms dialogs such as MessageBox.Show can
    ''' take an owner.
    ''' </summary>
    Function GetOwnerWindow() As System.Windows.Forms.IWin32Window

    Sub RequestPin(ByRef codigoPrecio As String, ByRef seleccionado As Boolean)

    Sub ConfirmPayment(TasaDolar As Decimal, etiqueta As String, ByRef Cancelar As Boolean)
    Sub ConfirmRefund(TasaEURO As Decimal, etiqueta As String, ByRef Cancelar As Boolean)

    Sub PromptPaymentDetails(ByRef datosReparto As CardPayments.CardRequest, ByRef punteosSeleccionados As CardResponse, ByRef Cancelar As Boolean, MotivoDelCambio As CardPayments.CardOptions)
    Sub ShowVisaPaylinkDialog(Operacion As PaymentGatewayManager.Operacion, Importe As Decimal, ImporteIngresado As Decimal, Referencia As String, CodAutorizacion As String,
                              linea As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow, conReferencia As Boolean,
                              ByRef codigoTransaccion As String, ByRef Observaciones As String)

End Interface
