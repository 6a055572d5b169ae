Imports CapaDatos
Imports CapaUtil
Imports CapaDatosProcesos.Tpv.Cobros
Imports Newtonsoft.Json

''' <summary>
''' A prepaid card (TarjetasPrepago, key Tipo and Numero) with its movements: top-ups in, sales
''' out, each linked to the document that made it.
''' </summary>
Public Class PrepaidCardMaintenance
    Inherits zMantenimiento

    ''' <summary>
    ''' Personal cards are numbered for a holder; anonymous ones carry their own expiry date.
    ''' </summary>
    Public Enum CardKind
        Personal = 1
        Anonima = 2
    End Enum

    Public CurrentRow As DsTarjetasPrepago.TarjetasPrepagoRow

    Public Sub New(ByVal ConMovimientos As Boolean)
        MyBase.New(0)
        Dim Ds As New DsTarjetasPrepago
        Ds.TarjetasPrepago.PrimaryKey = {Ds.TarjetasPrepago.TipoColumn, Ds.TarjetasPrepago.NumeroColumn}
        EnlaceCabecera(Ds.TarjetasPrepago)
        If ConMovimientos Then
            Ds.TarjetasPrepago_Movimientos.PrimaryKey = {Ds.TarjetasPrepago_Movimientos.TipoColumn, Ds.TarjetasPrepago_Movimientos.NumeroColumn, Ds.TarjetasPrepago_Movimientos.LineaColumn}
            EnlaceLineas(1, Ds.TarjetasPrepago_Movimientos)
        End If
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        CurrentRow = DirectCast(dr, DsTarjetasPrepago.TarjetasPrepagoRow)
    End Sub

    ''' <summary>
    ''' The card of that kind and number (Nothing when it isn't registered).
    ''' </summary>
    Public Shared Function GetCard(ByVal Tipo As CardKind, ByVal Numero As Decimal) As DsTarjetasPrepago.TarjetasPrepagoRow
        Dim Tarjeta As New PrepaidCardMaintenance(False)
        If Not Tarjeta.Leer(CDec(Tipo), Numero) Then Return Nothing
        Return Tarjeta.CurrentRow
    End Function

    ''' <summary>
    ''' A top-up of Importe on Fecha: a movement in, and the card's balance and total top-ups go
    ''' up. Returns the movement's line.
    ''' </summary>
    Public Function AddBalance(ByVal Importe As Decimal, ByVal Fecha As Date, ByVal Turno As Integer) As Integer
        Dim Linea As Decimal = 1
        For Each Mov As DsTarjetasPrepago.TarjetasPrepago_MovimientosRow In Lin(1).Select()
            If Mov.Linea >= Linea Then Linea = Mov.Linea + 1
        Next
        Dim Fila As DsTarjetasPrepago.TarjetasPrepago_MovimientosRow = CType(Lin(1).NewRow(), DsTarjetasPrepago.TarjetasPrepago_MovimientosRow)
        Fila.Tipo = CurrentRow.Tipo
        Fila.Numero = CurrentRow.Numero
        Fila.Linea = Linea
        Fila.Fecha = Fecha
        Fila.Importe_Entrada = Importe
        Fila.Importe_Salida = 0
        Lin(1).Rows.Add(Fila)
        CurrentRow.Saldo = If(CurrentRow.IsNull("Saldo"), 0D, CurrentRow.Saldo) + Importe
        CurrentRow.Total_Cargas = If(CurrentRow.IsNull("Total_Cargas"), 0D, CurrentRow.Total_Cargas) + Importe
        Return CInt(Linea)
    End Function

    ''' <summary>
    ''' The top-up movement a payment names (its MetaInfo) is linked to the document that sold it.
    ''' </summary>
    Public Shared Sub LinkDocument(ByVal MetaInfo As String, ByVal Serie As String, ByVal Tipo As Decimal, ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date)
        Dim Info As MetaInfoCobro = JsonConvert.DeserializeObject(Of MetaInfoCobro)(MetaInfo)
        If Info Is Nothing OrElse Info.TarjetaPrepago Is Nothing Then Return
        Using Ta As New zTableAdapter
            Ta.EjecutarEscalarConParametros("UPDATE TarjetasPrepago_Movimientos SET Serie_Documento = @Serie, Tipo_Documento = @Tipo, Numero_Documento = @Numero, Terminal_Documento = @Terminal, Fecha_Documento = @Fecha WHERE Numero = @Tarjeta AND Linea = @Linea",
                New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie), New SqlClient.SqlParameter("@Tipo", Tipo), New SqlClient.SqlParameter("@Numero", Numero),
                                                          New SqlClient.SqlParameter("@Terminal", Terminal), New SqlClient.SqlParameter("@Fecha", Fecha),
                                                          New SqlClient.SqlParameter("@Tarjeta", Info.TarjetaPrepago.Numero), New SqlClient.SqlParameter("@Linea", Info.TarjetaPrepago.Linea)})
        End Using
    End Sub

    ''' <summary>
    ''' The balance of the card a payment names (its MetaInfo); 0 when it names none.
    ''' </summary>
    Public Shared Function GetBalance(ByVal MetaInfo As String) As Decimal
        Dim Info As MetaInfoCobro = JsonConvert.DeserializeObject(Of MetaInfoCobro)(MetaInfo)
        If Info Is Nothing OrElse Info.TarjetaPrepago Is Nothing Then Return 0
        Using Ta As New zTableAdapter
            Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT Saldo FROM TarjetasPrepago WHERE Numero = @Tarjeta",
                New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Tarjeta", Info.TarjetaPrepago.Numero)})
            If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0
            Return CDec(Valor)
        End Using
    End Function

End Class
