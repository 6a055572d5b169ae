''' <summary>
''' Declares the payment method form with one private Boolean flag, initially False.
''' </summary>
Public Class PaymentMethodForm
    Private mible_Cambiando_Combo_pais As Boolean
End Class
