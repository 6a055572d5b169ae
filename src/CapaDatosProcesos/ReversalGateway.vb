' Payment gateway holding a pin pad client; its OwnerWindow setter accepts a window and discards
' it.
Partial Public Class ReversalGateway : Implements IPaymentGateway

    Private pinPad As PinPadClient

    Public WriteOnly Property OwnerWindow As System.Windows.Forms.IWin32Window
        Set(ByVal value As System.Windows.Forms.IWin32Window)
        End Set
    End Property

End Class
