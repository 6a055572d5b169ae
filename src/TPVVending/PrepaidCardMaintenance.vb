Imports CapaDatos
Imports CapaUtil

''' <summary>
''' A prepaid card (TarjetasPrepago, key Tipo and Numero) with its movements (top-ups in, sales out);
''' CardPaymentService links a movement to its document and reads the balance.
''' </summary>
Public Class PrepaidCardMaintenance
    Inherits zMantenimiento

    Public CurrentRow As DsTarjetasPrepago.TarjetasPrepagoRow

    Public Sub New(ByVal ConMovimientos As Boolean)
        MyBase.New(0)
        Dim Ds As New DsTarjetasPrepago
        ' The designer's keys (Numero, Tipo...) are dropped first: a key of the same columns would be
        ' kept in its own order, and the callers give the card's kind first.
        Ds.TarjetasPrepago_Movimientos.Constraints.Clear()
        Ds.TarjetasPrepago.Constraints.Clear()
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
    Public Shared Function GetCard(ByVal Tipo As CapaDatosProcesos.CardPaymentService.CardTransactionState, ByVal Numero As Decimal) As DsTarjetasPrepago.TarjetasPrepagoRow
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

End Class
