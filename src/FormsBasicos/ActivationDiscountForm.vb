' Declares a public class whose body defines no members.
Imports CapaUtil

Public Class ActivationDiscountForm

End Class
