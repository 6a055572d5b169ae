Partial Public Class ImportAlternativeCodesJob
    Implements IResultSet(Of ImportAlternativeCodesJob.ImportMode, String),
               IRequestHandler(Of BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes)

    Private ReadOnly _mode As ImportMode
    Private ReadOnly _request As String
    Private _result As String

    ''' <summary>
    ''' Full is 0, so an uninitialised ImportMode reads as Full.
    ''' </summary>
    Public Enum ImportMode
        Full = 0
        Incremental = 1
    End Enum

End Class
