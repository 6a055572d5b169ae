' Partial form class that holds a public table-copier instance and a public logger instance.
Imports System.Windows.Forms

Partial Public Class TableToTableBackupForm
    Inherits CapaUtil.FormBaseVisualConPie

    Public _tableCopier As CapaUtil.ClsCopiaBDTablaATabla
    Public _logger As CapaUtil.ILog

End Class
