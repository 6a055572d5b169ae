' Result of an alternative-codes export request: its mode (Full, which is 0, or Incremental), the
' request text and the resulting code holder.
Partial Public Class ExportAlternativeCodesJob
    Implements IResultSet(Of ExportAlternativeCodesJob.ExportMode, AlternativeCodeHolder),
               IRequestHandler(Of BrabeRo.WebLink_Comandos_InOut.xwsOutputExportAlternativeCodes)

    Private ReadOnly _mode As ExportMode
    Private ReadOnly _request As String
    Private _result As AlternativeCodeHolder

    Public Enum ExportMode
        Full = 0
        Incremental = 1
    End Enum

End Class
