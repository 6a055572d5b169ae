' Declares an empty class that has no fields, methods or behavior.
Imports CapaUtil
Imports CapaDatos
Imports System.Data.SqlClient

Public Class TerminalesPresenciaForm

End Class
