Imports CapaDatos.DsParametrosHandyTPV

Partial Public Class HandySeriesHandler : Inherits TerminalSeriesBase

    ''' <summary>
    ''' Adds a work group row to the shared base series state.
    ''' </summary>
    Private _workGroup As GruposTrabajoRow

End Class
