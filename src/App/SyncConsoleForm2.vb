' Gives the partial SyncConsoleForm2 class a logger field.
Imports CapaUtil
Imports Etiquetas.EtConstantes

Partial Public Class SyncConsoleForm2

    ''' <summary>
    ''' Has no initializer, so it stays Nothing until assigned.
    ''' </summary>
    Private log As ILog

End Class
