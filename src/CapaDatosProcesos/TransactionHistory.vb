Imports CapaDatos

''' <summary>
''' The card payments' history (Visa_Historico) of the pinpad clients: each authorised operation
''' is kept under the terminal's next movement number, and a refund marks the sale it returns.
''' </summary>
Public Class TransactionHistory

    ''' <summary>
    ''' Keeps an authorised operation of this terminal. total and entregado are the sale's (the
    ''' history keeps the card amount); False when the row could not be written.
    ''' </summary>
    Public Shared Function RegistrarOperacion(ByVal total As Decimal, ByVal entregado As Decimal, ByVal fecha As Date, ByVal operacion As PaymentGatewayManager.PaymentData) As Boolean
        If operacion Is Nothing Then Return False
        Dim terminal As Decimal = CapaUtil.zClsAplicacion.TerminalPorDefecto
        Dim ta As New CapaUtil.zTableAdapter
        ta.MostrarMensajesError = False
        Dim siguiente As Object = ta.EjecutarEscalarConParametros("SELECT ISNULL(MAX(Movimiento), 0) + 1 FROM Visa_Historico WHERE Terminal = @Terminal",
                                                                  New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", terminal)})
        If siguiente Is Nothing OrElse IsDBNull(siguiente) Then Return False

        Dim tabla As New DsVisaHistorico.Visa_HistoricoDataTable
        ta.FillConParametros(tabla, "*", "Visa_Historico", "1 = 0", New List(Of SqlClient.SqlParameter))
        Dim fila As DataRow = tabla.NewRow()
        fila("Terminal") = terminal
        fila("Movimiento") = CDec(siguiente)
        fila("TipoOperacion") = CDec(operacion.Operation)
        fila("Comercio") = If(operacion.MerchantId, "")
        fila("FechaTpv") = fecha
        fila("Fecha") = If(operacion.OperationDate = Date.MinValue, Date.Now, operacion.OperationDate)
        fila("Autorizacion") = If(operacion.AuthCode, "")
        fila("Operacion") = If(operacion.ProviderReference, "")
        fila("Importe") = operacion.Amount
        fila("Tarjeta") = If(operacion.CardNumber, "")
        fila("Referencia") = If(operacion.Reference, "")
        fila("Devuelta") = False
        fila("TipoPasarela") = CInt(operacion.GatewayType)
        fila("NumSerieTerminal") = If(operacion.TerminalId, "")
        tabla.Rows.Add(fila)
        Return ta.Update(tabla) > 0 AndAlso ta.ErrorCodigo = 0
    End Function

    ''' <summary>
    ''' Marks as refunded the sales of this terminal kept under the reference.
    ''' </summary>
    Public Shared Sub RegistrarOperacion(ByVal referencia As String)
        If String.IsNullOrEmpty(referencia) Then Exit Sub
        Dim ta As New CapaUtil.zTableAdapter
        ta.MostrarMensajesError = False
        Dim tabla As New DsVisaHistorico.Visa_HistoricoDataTable
        ta.FillConParametros(tabla, "*", "Visa_Historico", "Terminal = @Terminal AND Referencia = @Referencia AND TipoOperacion = @Venta",
                             New List(Of SqlClient.SqlParameter) From {
                                 New SqlClient.SqlParameter("@Terminal", CapaUtil.zClsAplicacion.TerminalPorDefecto),
                                 New SqlClient.SqlParameter("@Referencia", referencia),
                                 New SqlClient.SqlParameter("@Venta", CDec(PaymentGatewayManager.Operacion.Venta))})
        For Each fila As DataRow In tabla.Rows
            fila("Devuelta") = True
        Next
        If tabla.Rows.Count > 0 Then ta.Update(tabla)
    End Sub

    ''' <summary>
    ''' The operation of this terminal kept under the reference (a payment's IdPago), Nothing when
    ''' none is kept.
    ''' </summary>
    Public Shared Function bGetMovimientoTefId(ByVal referencia As String) As DsVisaHistorico.Visa_HistoricoRow
        If String.IsNullOrEmpty(referencia) Then Return Nothing
        Dim ta As New CapaUtil.zTableAdapter
        ta.MostrarMensajesError = False
        Dim tabla As New DsVisaHistorico.Visa_HistoricoDataTable
        ta.FillConParametros(tabla, "*", "Visa_Historico", "Terminal = @Terminal AND Referencia = @Referencia",
                             New List(Of SqlClient.SqlParameter) From {
                                 New SqlClient.SqlParameter("@Terminal", CapaUtil.zClsAplicacion.TerminalPorDefecto),
                                 New SqlClient.SqlParameter("@Referencia", referencia)})
        If tabla.Rows.Count = 0 Then Return Nothing
        Return tabla(0)
    End Function

End Class
