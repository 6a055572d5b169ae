' Declares a public class whose body defines no fields or methods.
Imports CapaUtil

Public Class ConfigSmsForm

End Class
