' Declares two private per-instance values for this partial form class.
Imports CapaRecursos
Imports CapaUtil

Partial Public Class EntryNotesForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Both fields start at zero until assigned.
    ''' </summary>
    Dim gdFechaConsumo As Decimal
    Dim giTurno As Integer

End Class
