' Imports the CapaDatos, CapaRecursos and CapaUtil namespaces, then declares a class whose body
' has no members.
Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil

Public Class ScreenScalingForm

End Class
