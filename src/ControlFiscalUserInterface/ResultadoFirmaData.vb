' A serializable data holder for the outcome of signing a fiscal document, exposed through
' IResultadoFirma. It carries the document's identity (series, number, date, terminal, NIF), its
' signature, QR code and web-submission status, and the matching fields of the previous document
' in the chain. The signed document itself is kept as compressed bytes and is only decompressed
' when DocumentoFirmadoString is called.
Imports ControlFiscal

<Serializable>
Public Class ResultadoFirmaData
    Implements IResultadoFirma

    Public Sub New()

    End Sub

    Public Property Serie As String Implements IResultadoFirma.Serie
    Public Property Numero As String Implements IResultadoFirma.Numero
    Public Property Fecha As Date Implements IResultadoFirma.Fecha
    Public Property Terminal As String Implements IResultadoFirma.Terminal
    Public Property NIF As String Implements IResultadoFirma.NIF
    ''' <summary>
    ''' Holds the signed document in compressed form; DocumentoFirmadoString turns it back into
    ''' text.
    ''' </summary>
    Public Property DocumentoFirmadoZIP() As Byte() Implements IResultadoFirma.DocumentoFirmadoZIP
    Public Property Firma As String Implements IResultadoFirma.Firma
    Public Property Identificativo As String Implements IResultadoFirma.Identificativo
    Public Property CodigoQR As String Implements IResultadoFirma.CodigoQR
    Public Property CodigoSeguimientoWeb As String Implements IResultadoFirma.CodigoSeguimientoWeb
    Public Property EstadoFacturaWeb As EnumeracionesFiscales.TipoEstadoFactura Implements IResultadoFirma.EstadoFacturaWeb
    Public Property FechaPresentacionWeb As Date Implements IResultadoFirma.FechaPresentacionWeb
    Public Property MensajeWeb As String Implements IResultadoFirma.MensajeWeb

    ''' <summary>
    ''' The Anterior* values describe the preceding signed document, so each result can be chained
    ''' to the one before it; AnteriorFecha is a String here, unlike Fecha, which is a Date.
    ''' </summary>
    Public Property AnteriorSerie As String Implements IResultadoFirma.AnteriorSerie
    Public Property AnteriorNumero As String Implements IResultadoFirma.AnteriorNumero
    Public Property AnteriorFirma As String Implements IResultadoFirma.AnteriorFirma
    Public Property AnteriorFecha As String Implements IResultadoFirma.AnteriorFecha
    Public Property InfoEpigrafes As List(Of InfoEpigrafe) Implements IResultadoFirma.InfoEpigrafes
    Public Property ResultadosPrevios As List(Of ResultadoFirmaOld) Implements IResultadoFirma.ResultadosPrevios
    Public Property TipoEnvioServidor As EnumeracionesFiscales.TipoEnvioServidor Implements IResultadoFirma.TipoEnvioServidor

    ''' <summary>
    ''' These two index keys are not part of IResultadoFirma, so code that sees only the interface
    ''' cannot read them.
    ''' </summary>
    Public Property IndexSerieNumero As String

    Public Property IndexSerieFechaNumero As String

    ''' <summary>
    ''' Decompresses DocumentoFirmadoZIP again on every call, since no result is cached.
    ''' </summary>
    Function DocumentoFirmadoString() As String Implements IResultadoFirma.DocumentoFirmadoString
        Return ControlFiscal.CompresionCadenas.UnzipBytes(Me.DocumentoFirmadoZIP)
    End Function

    ''' <summary>
    ''' Shared, so a single value serves every instance, and instance serialization does not carry
    ''' it.
    ''' </summary>
    Public Shared SerieMaxLength As Integer

End Class
