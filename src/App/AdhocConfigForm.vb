' Declares a public class whose body contains no fields, methods or other members.
Imports CapaDatos

Public Class AdhocConfigForm

End Class
