' Holds only one FileInfo field, which starts as Nothing.
Imports CapaRecursos
Imports System.IO

Public Class UnprocessedPacketsForm
    Private Directorio As System.IO.FileInfo

End Class
