Imports CapaDatosProcesos
Imports CapaDatosProcesos.PasarelasPago.Impresion

''' <summary>
''' The vending terminal's payments: cash at the terminal, and card through the payment gateway
''' line of the terminal's gateway settings (Config_VisaPayLink_HTTP_Lineas) whose client CapaDatosProcesos
''' holds complete: the card reader's payment app (Tipo 28), at the address of the line.
''' </summary>
Public Class VendingPaymentEvents

    Public Const TipoPasarelaTarjeta As Integer = 28

    Private ReadOnly Terminal As Decimal

    ''' <summary>
    ''' The screen the payment's messages belong to.
    ''' </summary>
    Public Property FormularioLlamador As Form

    Public Sub New(ByVal Terminal As Decimal)
        Me.Terminal = Terminal
    End Sub

    ''' <summary>
    ''' Cash is taken at the terminal.
    ''' </summary>
    Public Function Establecer_PagoEfectivo(ByVal Importe As Decimal) As z.ActionResult
        Return New z.ActionResult(z.ActionStatus.Ok)
    End Function

    ''' <summary>
    ''' Charges Importe to the customer's card under Referencia. Ok with the payment's reference in
    ''' Result; Cancel when the terminal has no card gateway or the payment was declined.
    ''' </summary>
    Public Function Establecer_FormasPago2(ByVal Referencia As String, ByVal Importe As Decimal) As z.ActionResult
        Dim Config As New GatewayConfigData
        If Not Config.Leer(Terminal) Then Return New z.ActionResult(z.ActionStatus.Cancel)
        For Each Linea As CapaDatos.DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow In Config.Lin(1).Select("Activo = True AND Tipo = " & TipoPasarelaTarjeta)
            Using Pasarela As New GlobalPaymentsGateway(Linea.Servidor, New CapaUtil.LogEnListOfString, CType(Linea.ReciboClienteTipoImp, TipoImpresionUnReciboEnVenta), CType(Linea.ReciboEstablecimientoTipoImp, TipoImpresionUnReciboEnVenta))
                Pasarela.Printer = New StatusDisplayForm()
                If Not Pasarela.ProcessPayment(Importe, Referencia) Then Return New z.ActionResult(z.ActionStatus.Cancel)
                Return New z.ActionResult(z.ActionStatus.Ok) With {.Result = Pasarela.CurrentResult.ProviderReference}
            End Using
        Next
        Return New z.ActionResult(z.ActionStatus.Cancel)
    End Function

End Class
