' Partial form class deriving from CapaUtil.FormBaseVisualConPie, holding a log reference and a
' date field.
Imports CapaUtil.CReceptorMensajes.Cliente
Imports CapaUtil.Log
Imports CapaRecursos.Recursos
Imports CapaUtil.Extension

Partial Public Class FormPurgeOutdatedSales
    Inherits CapaUtil.FormBaseVisualConPie

    Private oLog As CapaUtil.ILog
    Private oFechaActual As Date

End Class
