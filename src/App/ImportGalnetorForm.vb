Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos

Partial Public Class ImportGalnetorForm


End Class
