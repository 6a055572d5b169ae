Imports System.Data.SqlClient
Imports CapaUtil

''' <summary>
''' Payments with the establishment's prepaid cards (TarjetasPrepago, with their movements in
''' TarjetasPrepago_Movimientos): a payment's MetaInfo names the card and the movement it made.
''' </summary>
Public Class CardPaymentService

    ''' <summary>
    ''' The kind of card a code or a payment refers to: a customer's card (TC, the active card of a
    ''' customer code) or an anonymous card (TA). The values are TarjetasPrepago.Tipo.
    ''' </summary>
    Public Enum CardTransactionState As Integer
        None = 0
        Ninguna = None
        TC = 1
        Activa = TC
        TA = 2
    End Enum

    ''' <summary>
    ''' What is asked of a card; the value is the movement code written for it.
    ''' </summary>
    Public Enum CardRequestKind As Integer
        Devolucion = 2
        Refund = Devolucion
    End Enum

    ''' <summary>
    ''' The card number and movement line of a card payment, from its MetaInfo (Nothing when it
    ''' carries none).
    ''' </summary>
    Private Shared Function Movimiento(ByVal MetaInfo As String) As Tpv.Cobros.MetaInfoCobro_Prepago
        If String.IsNullOrEmpty(MetaInfo) Then Return Nothing
        Dim Info As Tpv.Cobros.MetaInfoCobro = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Tpv.Cobros.MetaInfoCobro)(MetaInfo)
        If Info Is Nothing Then Return Nothing
        Return Info.TarjetaPrepago
    End Function

    ''' <summary>
    ''' Ties the card movement of the payment to the document it paid.
    ''' </summary>
    Public Shared Sub ConfirmarPago(ByVal MetaInfo As String, ByVal Serie As String, ByVal Tipo As Decimal, ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date)
        Dim Mov As Tpv.Cobros.MetaInfoCobro_Prepago = Movimiento(MetaInfo)
        If Mov Is Nothing Then Return
        Using ta As New zTableAdapter
            ta.EjecutarEscalarConParametros("UPDATE TarjetasPrepago_Movimientos SET Serie_Documento = @Serie, Tipo_Documento = @Tipo, Numero_Documento = @Numero, Terminal_Documento = @Terminal, Fecha_Documento = @Fecha WHERE Numero = @Tarjeta AND Linea = @Linea",
                                            New List(Of SqlParameter) From {
                                                New SqlParameter("@Serie", Serie), New SqlParameter("@Tipo", Tipo), New SqlParameter("@Numero", Numero),
                                                New SqlParameter("@Terminal", Terminal), New SqlParameter("@Fecha", Fecha),
                                                New SqlParameter("@Tarjeta", Mov.Numero), New SqlParameter("@Linea", Mov.Linea)})
        End Using
    End Sub

    ''' <summary>
    ''' The balance of the card the payment was made with (0 when it names none).
    ''' </summary>
    Public Shared Function ObtenerSaldo(ByVal MetaInfo As String) As Decimal
        Dim Mov As Tpv.Cobros.MetaInfoCobro_Prepago = Movimiento(MetaInfo)
        If Mov Is Nothing Then Return 0
        Using ta As New zTableAdapter
            Return Escalar(ta.EjecutarEscalarConParametros("SELECT TarjetasPrepago.Saldo FROM TarjetasPrepago INNER JOIN TarjetasPrepago_Movimientos ON TarjetasPrepago.Tipo = TarjetasPrepago_Movimientos.Tipo AND TarjetasPrepago.Numero = TarjetasPrepago_Movimientos.Numero WHERE TarjetasPrepago_Movimientos.Numero = @Tarjeta AND TarjetasPrepago_Movimientos.Linea = @Linea",
                                                           New List(Of SqlParameter) From {New SqlParameter("@Tarjeta", Mov.Numero), New SqlParameter("@Linea", Mov.Linea)}))
        End Using
    End Function

    ''' <summary>
    ''' The balance of the card of that kind and number (0 when there is none).
    ''' </summary>
    Public Shared Function ConsultarSaldo(ByVal Tipo As CardTransactionState, ByVal Numero As Decimal) As Decimal
        Using ta As New zTableAdapter
            Return Escalar(ta.EjecutarEscalarConParametros("SELECT Saldo FROM TarjetasPrepago WHERE Tipo = @Tipo AND Numero = @Numero",
                                                           New List(Of SqlParameter) From {New SqlParameter("@Tipo", CInt(Tipo)), New SqlParameter("@Numero", Numero)}))
        End Using
    End Function

    ''' <summary>
    ''' Gives back Importe to the card of a refunded document: a refund movement referring to the
    ''' original document, and the card's balance and sales lowered by it. Returns the new balance.
    ''' </summary>
    Public Shared Function DevolverImporteTarjeta(ByVal Tipo As CardTransactionState, ByVal Numero As Decimal, ByVal Importe As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal,
                                ByVal Original As CapaDatos.DsDocumentos.Documentos_CabeceraRow) As Decimal
        Using ta As New zTableAdapter
            Dim Clave As New List(Of SqlParameter) From {New SqlParameter("@Tipo", CInt(Tipo)), New SqlParameter("@Numero", Numero)}
            Dim Linea As Decimal = Escalar(ta.EjecutarEscalarConParametros("SELECT MAX(Linea) FROM TarjetasPrepago_Movimientos WHERE Tipo = @Tipo AND Numero = @Numero", Clave)) + 1
            ta.EjecutarEscalarConParametros("INSERT INTO TarjetasPrepago_Movimientos (Tipo, Numero, Linea, Fecha, Terminal, Codigo_Movimiento, Descripcion, Serie_Documento, Tipo_Documento, Numero_Documento, Terminal_Documento, Fecha_Documento, Importe_Entrada, Importe_Salida) " &
                                            "VALUES (@Tipo, @Numero, @Linea, @Fecha, @Terminal, @Codigo, @Descripcion, @Serie, @TipoDoc, @NumeroDoc, @TerminalDoc, @FechaDoc, @Importe, 0)",
                                            New List(Of SqlParameter) From {
                                                New SqlParameter("@Tipo", CInt(Tipo)), New SqlParameter("@Numero", Numero), New SqlParameter("@Linea", Linea),
                                                New SqlParameter("@Fecha", Fecha), New SqlParameter("@Terminal", Terminal), New SqlParameter("@Codigo", CInt(CardRequestKind.Devolucion)),
                                                New SqlParameter("@Descripcion", CardRequestKind.Devolucion.ToString()), New SqlParameter("@Serie", Original.Serie),
                                                New SqlParameter("@TipoDoc", Original.Tipo), New SqlParameter("@NumeroDoc", Original.Numero),
                                                New SqlParameter("@TerminalDoc", Original.Terminal), New SqlParameter("@FechaDoc", Original.Fecha), New SqlParameter("@Importe", Importe)})
            ta.EjecutarEscalarConParametros("UPDATE TarjetasPrepago SET Saldo = ISNULL(Saldo, 0) + @Importe, Total_Ventas = ISNULL(Total_Ventas, 0) - @Importe WHERE Tipo = @Tipo AND Numero = @Numero",
                                            New List(Of SqlParameter) From {New SqlParameter("@Importe", Importe), New SqlParameter("@Tipo", CInt(Tipo)), New SqlParameter("@Numero", Numero)})
        End Using
        Return ConsultarSaldo(Tipo, Numero)
    End Function

    Private Shared Function Escalar(ByVal Valor As Object) As Decimal
        If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0
        Return CDec(Valor)
    End Function

End Class
