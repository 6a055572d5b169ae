' Declares a public class whose body defines no members.
Imports CapaRecursos.BotonNaranja
Imports CapaUtil
Imports CapaDatos

Public Class SuggestionsForm

End Class
