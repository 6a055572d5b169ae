Imports CapaUtil.ModTiposTpv

Partial Public Class FiscalSeriesHandler : Inherits TerminalSeriesBase

    ''' <summary>
    ''' Adds only a series type to the shared base state.
    ''' </summary>
    Private _seriesType As TipoSerieEnTerminal

End Class
