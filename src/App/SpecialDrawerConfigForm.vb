' Declares a public class whose body defines no members.
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos.Recursos

Public Class SpecialDrawerConfigForm

End Class
