Imports System.Drawing.Drawing2D

Partial Public Class PaymentMethodForm
    ''' <summary>
    ''' Pairs a payment picture and its label with the operation mode it selects.
    ''' </summary>
    Private Class PaymentOption
        Private WithEvents PagoCtrl As PictureBox
        Private WithEvents LabelCtrl As Label
        Public ReadOnly Property Data As PaymentRoute.OperationMode
    End Class
    Private Operacion As PaymentRoute.OperationMode
    Private Pagos As List(Of PaymentOption)
    Private Pagos_Vendedor As List(Of PaymentOption)
End Class
