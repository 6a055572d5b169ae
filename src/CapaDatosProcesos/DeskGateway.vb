' Payment gateway that keeps an owner window, its gateway configuration row, a printer row and a
' pay desk peripheral as instance state.
Partial Public Class DeskGateway : Implements IPaymentGateway

    Private parentWindow As System.Windows.Forms.IWin32Window

    '-- config de la pasarela asociada
    Private gatewayConfig As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow

    '-- impresora a utilizar para el pago
    Private printer As CapaDatos.DsImpresoras.ImpresorasRow

    Private payDesk As Perifericos.HAL_CyteviaPayDesk

    Public WriteOnly Property OwnerWindow As System.Windows.Forms.IWin32Window
        Set(ByVal value As System.Windows.Forms.IWin32Window)
            ' Stored as given, with no check, so assigning Nothing clears the owner.
            parentWindow = value
        End Set
    End Property

End Class
