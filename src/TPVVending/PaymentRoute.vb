''' <summary>
''' A way the terminal takes payment (the route to a card reader or the recharge drawer), and the
''' payment methods the customer chooses among.
''' </summary>
Public MustInherit Class PaymentRoute

    ''' <summary>
    ''' 0 is no method chosen, which the order screen takes as a cancel.
    ''' </summary>
    Public Enum OperationMode
        Contado = 1
        Tarjeta = 2
        PagoEnBarra = 3
        TarjetaPrepago = 4
        PrepaidCardRecharge = 5
    End Enum

    Public MustOverride ReadOnly Property IsPresent As Boolean
    Public MustOverride ReadOnly Property IsReady As Boolean
    Public MustOverride WriteOnly Property ParentForm As Form

End Class
