''' <summary>
''' Declares an empty public class with no members or behavior of its own.
''' </summary>
Public Class PaymentMethodsForm

End Class
