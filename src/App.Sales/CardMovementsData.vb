''' <summary>
''' A prepaid card (TarjetasPrepago, key Tipo and Numero) with its movements as the movements screen
''' shows them: header Cab, movements Lin(1).
''' </summary>
Public Class CardMovementsData
    Inherits CapaUtil.zMantenimiento

    ''' <summary>
    ''' TarjetasPrepago.Estado: a blocked or suspended card is flagged on the screen.
    ''' </summary>
    Public Enum CardState As Short
        Active = 0
        Blocked = 1
        Suspended = 2
    End Enum

    ''' <summary>
    ''' TarjetasPrepago_Movimientos.Codigo_Movimiento; a refund is the code CardPaymentService writes.
    ''' </summary>
    Public Enum MovementType As Short
        Devolucion = CardPaymentService.CardRequestKind.Devolucion
    End Enum

    Public Cab As CapaDatos.DsTarjetasPrepago.TarjetasPrepagoRow

    Public Sub New(ByVal ConMovimientos As Boolean)
        MyBase.New(0)
        Dim Ds As New CapaDatos.DsTarjetasPrepago
        EnlaceCabecera(Ds.TarjetasPrepago)
        If ConMovimientos Then EnlaceLineas(1, Ds.TarjetasPrepago_Movimientos)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cab = DirectCast(dr, CapaDatos.DsTarjetasPrepago.TarjetasPrepagoRow)
    End Sub

    ''' <summary>
    ''' The name of a movement: its kind, and the kind of document it belongs to when there is one.
    ''' </summary>
    Public Shared Function MovimientoNombre(ByVal Tipo As MovementType, ByVal Documento As CapaUtil.ModTiposTpv.TiposDocumento) As String
        If Documento = CapaUtil.ModTiposTpv.TiposDocumento.Indistinto Then Return Tipo.ToString()
        Return String.Format("{0} ({1})", Tipo, Documento)
    End Function

End Class
