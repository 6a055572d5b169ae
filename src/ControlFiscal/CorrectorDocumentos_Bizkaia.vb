' Corrects a TicketBAI invoice record whose web state is incorrect or unverified. It takes a
' corrected XML, re-chains it to the previous invoice, re-stamps the software data, signs it again
' with the configured certificate and rewrites the signature fields of the record.
' PuedoCorregirDocumento gives the state check, the path overload loads the file, and the
' XmlDocument overload does the work. Each failure is reported as an error string and returns
' before the record is modified; an empty string means success.
Imports System.Xml
Imports ControlFiscal.EnumeracionesFiscales

Public Class CorrectorDocumentos_Bizkaia
    Implements ICorrectorDocumentos

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Returns an empty string when the record may be corrected and an error text otherwise; only
    ''' Incorrecto and SinVerificar pass.
    ''' </summary>
    Public Function PuedoCorregirDocumento(ByVal RFirma As IResultadoFirmaEntity) As String Implements ICorrectorDocumentos.PuedoCorregirDocumento

        If (RFirma Is Nothing) Then
            Return ("Error: el objeto de firma es nulo")
        End If

        If ((RFirma.EstadoFacturaWeb <> TipoEstadoFactura.Incorrecto) And (RFirma.EstadoFacturaWeb <> TipoEstadoFactura.SinVerificar)) Then
            Return ("Error: solo se admiten líneas con estado 'incorrecto' o 'sin verificar'")
        End If

        Return ("")

    End Function

    ''' <summary>
    ''' Checks that the path is given and the file exists, then loads it with UtilsXML.LeerXmlDePath
    ''' and delegates; a Nothing result from the loader is reported as a file with errors.
    ''' </summary>
    Public Function ImportarXML_Corregido(ByVal RFirma As IResultadoFirmaEntity, ByVal PathXML As String, ByVal InfoGlobal As InfoGlobalControlFiscal) As String Implements ICorrectorDocumentos.ImportarXML_Corregido

        Dim XmlCorregido As XmlDocument

        If (String.IsNullOrEmpty(PathXML)) Then
            Return ("Error: el path del fichero es nulo")
        End If

        If (My.Computer.FileSystem.FileExists(PathXML) = False) Then
            Return ("Error: el fichero XML no existe")
        End If

        XmlCorregido = UtilsXML.LeerXmlDePath(PathXML)
        If (XmlCorregido Is Nothing) Then
            Return ("Error: el fichero XML tiene errores")
        End If

        Return (ImportarXML_Corregido(RFirma, XmlCorregido, InfoGlobal))

    End Function

    Public Function ImportarXML_Corregido(ByVal RFirma As IResultadoFirmaEntity, ByVal XmlCorregido As XmlDocument, ByVal InfoGlobal As InfoGlobalControlFiscal) As String Implements ICorrectorDocumentos.ImportarXML_Corregido

        If (RFirma Is Nothing) Then
            Return ("Error: el objeto de firma es nulo")
        End If

        If (XmlCorregido Is Nothing) Then
            Return ("Error: el objeto XML corregido es nulo")
        End If

        If (RFirma.EstadoFacturaWeb <> EnumeracionesFiscales.TipoEstadoFactura.Incorrecto) And (RFirma.EstadoFacturaWeb <> EnumeracionesFiscales.TipoEstadoFactura.SinVerificar) Then
            Return ("Error: solo se admiten líneas con estado 'incorrecto'")
        End If

        ' The snapshot is taken before any field changes, so ResultadosPrevios keeps the values
        ' the record had before this correction.
        Dim RFirmaOld As New ResultadoFirmaOld(RFirma)

        Dim SerieXML As String = UtilsXML.BuscarPrimerValorNodoXml(XmlCorregido, "SerieFactura")
        Dim NumeroXML As String = UtilsXML.BuscarPrimerValorNodoXml(XmlCorregido, "NumFactura")

        ' The corrected XML must carry the same series and number as the record; a record with
        ' series A and number 15 rejects an XML whose NumFactura is 16.
        If ((RFirma.Serie <> SerieXML) Or (RFirma.Numero <> NumeroXML)) Then
            Return ("Error: el XML no corresponde con la serie/numero original")
        End If

        Dim CadFecha As String = UtilsXML.BuscarPrimerValorNodoXml(XmlCorregido, "FechaExpedicionFactura")
        If (CadFecha = "") Then
            Return ("Error: fecha no válida")
        End If
        Dim FechaFactura As Date = InfoGlobal.PlataformaFiscal.StringToFecha(CadFecha)
        Dim NifEmisor As String = UtilsXML.BuscarPrimerValorNodoXml(XmlCorregido, "NIF")
        If (NifEmisor = "") Then
            Return ("Error: NIF no encontrado")
        End If
        Dim ImporteTotal As String = UtilsXML.BuscarPrimerValorNodoXml(XmlCorregido, "ImporteTotalFactura")
        If (ImporteTotal = "") Then
            Return ("Error: TotalFactura no encontrado")
        End If

        ' Looks up the previous invoice of the chain; when it exists, its current date and
        ' signature replace those stored in the record, so a previous invoice that was itself
        ' re-signed is chained with its new signature.
        Dim RFAnt As IResultadoFirmaEntity = InfoGlobal.BaseDatos.ResultadoFirmaGet(RFirma.AnteriorSerie, RFirma.AnteriorNumero)
        Dim AnteriorFecha As String = RFirma.AnteriorFecha
        Dim AnteriorFirma As String = RFirma.AnteriorFirma
        If (RFAnt IsNot Nothing) Then
            AnteriorFecha = InfoGlobal.PlataformaFiscal.FechaToString(RFAnt.Fecha)
            AnteriorFirma = RFAnt.Firma
        End If

        'Vamos a eliminar las firmas
        Dim NodoExpedicionFacturaAnt As XmlNode = UtilsXML.BuscarPrimerNodoXml(XmlCorregido, "FechaExpedicionFacturaAnterior")
        ' The chaining nodes are written before signing so the new signature covers them; absent
        ' nodes are skipped.
        If (NodoExpedicionFacturaAnt IsNot Nothing) Then NodoExpedicionFacturaAnt.InnerText = AnteriorFecha

        Dim NodoSignatureValueAnt As XmlNode = UtilsXML.BuscarPrimerNodoXml(XmlCorregido, "SignatureValueFirmaFacturaAnterior")
        If (NodoSignatureValueAnt IsNot Nothing) Then NodoSignatureValueAnt.InnerText = AnteriorFirma

        Dim NodoSignature As XmlNode = UtilsXML.BuscarPrimerNodoXml(XmlCorregido, "ds:Signature")
        ' Removes the old signature element so that Firmar signs the document without it.
        If (NodoSignature IsNot Nothing) Then NodoSignature.ParentNode.RemoveChild(NodoSignature)

        ReasignarHuellaTbaiSoftware(XmlCorregido, InfoGlobal)

        'Vamos a firmar el documento
        Dim Firma As New FirmaTicketBai(InfoGlobal.PlataformaFiscal)
        ' The outcome is read afterwards from Firma.CadenaError, DocumentoFirmado and
        ' SignatureValue, not from a return value.
        Firma.Firmar(XmlCorregido, InfoGlobal.Certificado)

        'Los datos de firma (sin las cabeceras) se asignan en el resultado de envío
        If (Firma.CadenaError <> "") Then
            ' A signing error returns here before any field of RFirma has been changed.
            Return (String.Format("ERROR AL FIRMAR OBJETO TicketBAI: {0}", Firma.CadenaError))
        Else
            'RESULTADO CORRECTO
            RFirma.Fecha = FechaFactura
            RFirma.AnteriorFecha = AnteriorFecha
            RFirma.AnteriorFirma = AnteriorFirma
            ' The whole signed document is stored compressed. The signature value is cut to at
            ' most 100 characters before it is stored and used for the identifier.
            RFirma.DocumentoFirmadoZIP = CompresionCadenas.ZipString(Firma.DocumentoFirmado)
            RFirma.Firma = CadenaLongitudMaxima(Firma.SignatureValue, 100)
            Dim NifEmisorPropio As String = NifEmisor
            ' The identifier is derived from the NIF read from the XML, the new invoice date and
            ' the truncated signature; the QR string then combines it with series, number and the
            ' total text from the XML.
            RFirma.Identificativo = CalculoIdentificativo_TicketBAI.IdentificativoTBAI(NifEmisorPropio, RFirma.Fecha, RFirma.Firma)
            RFirma.CodigoQR = CalculoQR_TicketBAI.CadenaCodigoQR(InfoGlobal.PlataformaFiscal.CabeceraURL_QR, RFirma.Identificativo, RFirma.Serie, RFirma.Numero, ImporteTotal)
            ' Submission data is cleared, since the re-signed document has not been communicated
            ' yet.
            RFirma.CodigoSeguimientoWeb = ""
            RFirma.FechaPresentacionWeb = New Date(2000, 1, 1)
            RFirma.MensajeWeb = ""
            ' Strict comparison: an invoice dated one day before LROE_FechaInicio becomes
            ' Ignorable, one dated on that day becomes SinVerificar.
            If (RFirma.Fecha < InfoGlobal.PlataformaFiscal.LROE_FechaInicio) Then
                RFirma.EstadoFacturaWeb = TipoEstadoFactura.Ignorable
                'Siempre será 'Normal' cuando se fije 'Ignorable'
            Else
                RFirma.EstadoFacturaWeb = TipoEstadoFactura.SinVerificar
            End If
            ' The send type is Normal here, whereas CorrectorDocumentos_Zuzendu sets ZuzenduAlta.
            RFirma.TipoEnvioServidor = TipoEnvioServidor.Normal

            If (RFirma.ResultadosPrevios Is Nothing) Then RFirma.ResultadosPrevios = New List(Of ResultadoFirmaOld)
            RFirma.ResultadosPrevios.Add(RFirmaOld)

            Return ("")
        End If

    End Function

    Public Function ComunicarAltaCorreccion(ByVal InfoGlobal As InfoGlobalControlFiscal, ByVal ResultadoFirma As IResultadoFirma) As LROE_RespuestaWeb Implements ICorrectorDocumentos.ComunicarAltaCorreccion
        Return (Nothing)
    End Function

    ''' <summary>
    ''' Keeps at most Longitud leading characters: with Longitud 100, a 120-character value keeps
    ''' its first 100 and a 90-character value is returned unchanged.
    ''' </summary>
    Private Function CadenaLongitudMaxima(ByVal sIn As String, ByVal Longitud As Integer) As String
        Dim Loginout As Integer = sIn.Length
        If (Loginout <= Longitud) Then Return (sIn)
        Return (sIn.Substring(0, Longitud))
    End Function

    ''' <summary>
    ''' Overwrites the license, software name and version nodes, found by name, with
    ''' InfoGlobal.InfoSoftware; nodes that are missing are left alone.
    ''' </summary>
    Private Sub ReasignarHuellaTbaiSoftware(ByVal xmlDoc As XmlDocument, ByVal InfoGlobal As ControlFiscal.InfoGlobalControlFiscal)

        Dim NodoLicenciaTBAI As XmlNode = UtilsXML.BuscarPrimerNodoXml(xmlDoc, "LicenciaTBAI")
        If (NodoLicenciaTBAI IsNot Nothing) Then NodoLicenciaTBAI.InnerText = InfoGlobal.InfoSoftware.Licencia

        Dim NodoSWNombre As XmlNode = UtilsXML.BuscarPrimerNodoXml(xmlDoc, "Nombre")
        If (NodoSWNombre IsNot Nothing) Then NodoSWNombre.InnerText = InfoGlobal.InfoSoftware.Software_Nombre

        Dim NodoSWVersion As XmlNode = UtilsXML.BuscarPrimerNodoXml(xmlDoc, "Version")
        If (NodoSWVersion IsNot Nothing) Then NodoSWVersion.InnerText = InfoGlobal.InfoSoftware.Software_Version

    End Sub

End Class
