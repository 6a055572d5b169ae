' Carries one result record as plain properties that satisfy IResultadoFirma: five identifying
' values the second constructor sets, a document held as compressed bytes, several string, date
' and enum fields, the Anterior group and two lists. DocumentoFirmadoString turns the bytes back
' into text on request, and DeepCopyTo writes every property onto another IResultadoFirma.
Imports System.Xml.Serialization
Imports ProtoBuf

Public Class ResultadoFirma
    Implements IResultadoFirma

    ''' <summary>
    ''' Leaves every property at its default: Nothing for the strings, the byte array and both
    ''' lists, Date.MinValue for the two dates, and zero for the two enums.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Sets only the five identifying properties; the rest keep their defaults until assigned.
    ''' </summary>
    Public Sub New(Serie As String, Numero As String, Fecha As Date, Terminal As String, NIF As String)
        Me.Serie = Serie
        Me.Numero = Numero
        Me.Fecha = Fecha
        Me.Terminal = Terminal
        Me.NIF = NIF
    End Sub

    ''' <summary>
    ''' Nothing is cached, so each call passes DocumentoFirmadoZIP to CompresionCadenas.UnzipBytes
    ''' again and returns the text it gives back.
    ''' </summary>
    Public Function DocumentoFirmadoString() As String Implements IResultadoFirma.DocumentoFirmadoString
        Return CompresionCadenas.UnzipBytes(DocumentoFirmadoZIP)
    End Function

    Public Property Serie As String Implements IResultadoFirma.Serie
    Public Property Numero As String Implements IResultadoFirma.Numero
    Public Property Fecha As Date Implements IResultadoFirma.Fecha
    Public Property Terminal As String Implements IResultadoFirma.Terminal
    Public Property NIF As String Implements IResultadoFirma.NIF
    Public Property DocumentoFirmadoZIP As Byte() Implements IResultadoFirma.DocumentoFirmadoZIP
    Public Property Firma As String Implements IResultadoFirma.Firma
    Public Property Identificativo As String Implements IResultadoFirma.Identificativo
    Public Property CodigoQR As String Implements IResultadoFirma.CodigoQR
    Public Property CodigoSeguimientoWeb As String Implements IResultadoFirma.CodigoSeguimientoWeb
    Public Property EstadoFacturaWeb As EnumeracionesFiscales.TipoEstadoFactura Implements IResultadoFirma.EstadoFacturaWeb
    Public Property FechaPresentacionWeb As Date Implements IResultadoFirma.FechaPresentacionWeb
    Public Property MensajeWeb As String Implements IResultadoFirma.MensajeWeb
    Public Property AnteriorSerie As String Implements IResultadoFirma.AnteriorSerie
    Public Property AnteriorNumero As String Implements IResultadoFirma.AnteriorNumero
    Public Property AnteriorFirma As String Implements IResultadoFirma.AnteriorFirma
    ''' <summary>
    ''' AnteriorFecha is a String, unlike Fecha, so it is copied as text with no date conversion.
    ''' </summary>
    Public Property AnteriorFecha As String Implements IResultadoFirma.AnteriorFecha
    Public Property InfoEpigrafes As List(Of InfoEpigrafe) Implements IResultadoFirma.InfoEpigrafes
    Public Property ResultadosPrevios As List(Of ResultadoFirmaOld) Implements IResultadoFirma.ResultadosPrevios
    Public Property TipoEnvioServidor As EnumeracionesFiscales.TipoEnvioServidor Implements IResultadoFirma.TipoEnvioServidor

    ''' <summary>
    ''' Copies all twenty properties one by one, so a property added to the class must also be added
    ''' here or it will not be copied. DocumentoFirmadoZIP, InfoEpigrafes and ResultadosPrevios are
    ''' assigned by reference. Destino therefore shares the same array and lists, and a change to
    ''' their contents shows through both objects.
    ''' </summary>
    Public Sub DeepCopyTo(Destino As IResultadoFirma)
        Destino.Serie = Serie
        Destino.Numero = Numero
        Destino.Fecha = Fecha
        Destino.Terminal = Terminal
        Destino.NIF = NIF
        Destino.DocumentoFirmadoZIP = DocumentoFirmadoZIP
        Destino.Firma = Firma
        Destino.Identificativo = Identificativo
        Destino.CodigoQR = CodigoQR
        Destino.CodigoSeguimientoWeb = CodigoSeguimientoWeb
        Destino.EstadoFacturaWeb = EstadoFacturaWeb
        Destino.FechaPresentacionWeb = FechaPresentacionWeb
        Destino.MensajeWeb = MensajeWeb
        Destino.AnteriorSerie = AnteriorSerie
        Destino.AnteriorNumero = AnteriorNumero
        Destino.AnteriorFirma = AnteriorFirma
        Destino.AnteriorFecha = AnteriorFecha
        Destino.InfoEpigrafes = InfoEpigrafes
        Destino.ResultadosPrevios = ResultadosPrevios
        Destino.TipoEnvioServidor = TipoEnvioServidor
    End Sub
End Class
