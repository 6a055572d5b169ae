' Adds one private field, typed over DataTable and DataRow, to this partial form class.
Imports CapaUtil
Imports CapaUtil.Utilidades
Imports CapaDatos
Imports CapaUtil.Utilidades.UtilidadCadenas
Imports CapaUtil.Utilidades.UtilidadDatos
Imports CapaUtil.Persistencia

Partial Public Class ReportProfileConfigForm

    ''' <summary>
    ''' Starts as Nothing, since this part of the class never assigns it.
    ''' </summary>
    Private SelectorBuscador As ISelectorBuscador(Of DataTable, DataRow)

End Class
