' Maps document series two ways, by terminal series type and by document type, each to a
' DocumentSeries whose three read-only properties expose its private fields under other names:
' SeriesCode returns _tipoSerie, SeriesPrefix _concepto and SeriesNumber _cuenta.
Imports CapaUtil.ModTiposTpv

Public Class DocumentSeriesMap

    Private _seriesByTerminalType As Dictionary(Of TipoSerieEnTerminal, DocumentSeries)
    Private _seriesByDocumentType As Dictionary(Of TiposDocumento, DocumentSeries)

    Public Class DocumentSeries
        Private _tipoSerie As String
        Public ReadOnly Property SeriesCode As String
            Get
                Return Me._tipoSerie
            End Get
        End Property
        Private _concepto As String
        Public ReadOnly Property SeriesPrefix As String
            Get
                Return Me._concepto
            End Get
        End Property
        Private _cuenta As String
        Public ReadOnly Property SeriesNumber As String
            Get
                Return Me._cuenta
            End Get
        End Property
    End Class
End Class
