' Data contract for one signing result of a series and number. It holds the signed document as ZIP
' bytes with its signature, identifier and QR code, and the web submission state, tracking code,
' date and message. It also holds the series, number, signature and date of a preceding record,
' and a list of earlier results.
Option Strict On
Option Explicit On

Public Interface IResultadoFirma
    Property Serie() As String
    Property Numero() As String
    Property Fecha() As DateTime

    Property Terminal() As String
    Property NIF() As String

    Property DocumentoFirmadoZIP() As Byte()
    Property Firma() As String

    Property Identificativo() As String

    Property CodigoQR() As String
    Property CodigoSeguimientoWeb() As String
    Property EstadoFacturaWeb() As EnumeracionesFiscales.TipoEstadoFactura
    Property FechaPresentacionWeb() As Date

    Property MensajeWeb() As String

    Property AnteriorSerie() As String
    Property AnteriorNumero() As String

    Property AnteriorFirma() As String
    Property AnteriorFecha() As String


    Function DocumentoFirmadoString() As String

    Property InfoEpigrafes As List(Of InfoEpigrafe)

    Property ResultadosPrevios() As List(Of ResultadoFirmaOld)

    Property TipoEnvioServidor As EnumeracionesFiscales.TipoEnvioServidor

End Interface
