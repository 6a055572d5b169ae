''' <summary>
''' A shared map from document type to terminal series type, plus ModoSerie: Ninguna 0, Local 1,
''' Terminal 2.
''' </summary>
Public Class SeriesDocumento
  Private Shared ReadOnly _seriesPorDocumento As Collections.Generic.Dictionary(Of CapaUtil.ModTiposTpv.TiposDocumento, CapaUtil.ModTiposTpv.TipoSerieEnTerminal)

  Public Enum ModoSerie
    Ninguna = 0
    Local
    Terminal
  End Enum

End Class
