' Builds a TicketBAI correction message, either subsanar or modificar, from a corrected invoice
' XML and sends it through an LROE_ZuzenduAlta created for the URL given to the constructor. The
' XmlDocument overload of ImportarXML_Corregido validates the XML and serializes a
' SubsanacionModificacionTicketBAI skeleton. It then fills the skeleton with the subject, invoice
' and fingerprint blocks of the corrected XML and stores the compressed result in the record.
' Unlike the Bizkaia corrector, nothing is re-signed: the record keeps its existing signature.
Imports System.Xml
Imports ControlFiscal.EnumeracionesFiscales

Public Class CorrectorDocumentos_Zuzendu
    Implements ICorrectorDocumentos

    ''' <summary>
    ''' Created once per corrector, so every ComunicarAltaCorreccion call uses the same endpoint.
    ''' </summary>
    Private ZuzenduAlta As ILROE_Alta

    Public Sub New(ByVal UrlAlta As String)
        ZuzenduAlta = New LROE_ZuzenduAlta(UrlAlta)
    End Sub

    Public Function ComunicarAltaCorreccion(ByVal InfoGlobal As InfoGlobalControlFiscal, ByVal ResultadoFirma As IResultadoFirma) As LROE_RespuestaWeb Implements ICorrectorDocumentos.ComunicarAltaCorreccion
        Return ZuzenduAlta.ComunicarAltaFactura(InfoGlobal, ResultadoFirma)
    End Function

    ''' <summary>
    ''' Accepts Incorrecto, AceptadoConErrores and Correcto, so already accepted invoices can also
    ''' be modified; SinVerificar and other states are refused.
    ''' </summary>
    Public Function PuedoCorregirDocumento(RFirma As IResultadoFirmaEntity) As String Implements ICorrectorDocumentos.PuedoCorregirDocumento
        If (RFirma Is Nothing) Then
            Return ("Error: el objeto de firma es nulo")
        End If

        Select Case RFirma.EstadoFacturaWeb
            Case EnumeracionesFiscales.TipoEstadoFactura.Incorrecto, EnumeracionesFiscales.TipoEstadoFactura.AceptadoConErrores, EnumeracionesFiscales.TipoEstadoFactura.Correcto
                Return ""
            Case Else
                Return ("Error: línea no corregible")
        End Select
    End Function

    ''' <summary>
    ''' Loads the file and delegates; an empty path, a missing file or XML the loader cannot read
    ''' each return their own error.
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

    ''' <summary>
    ''' Does not call PuedoCorregirDocumento. The state check here applies only to Araba, where just
    ''' Incorrecto is accepted; for other zones any state passes this method.
    ''' </summary>
    Public Function ImportarXML_Corregido(ByVal RFirma As IResultadoFirmaEntity, ByVal XmlCorregido As XmlDocument, ByVal InfoGlobal As InfoGlobalControlFiscal) As String Implements ICorrectorDocumentos.ImportarXML_Corregido

        If (RFirma Is Nothing) Then
            Return ("Error: el objeto de firma es nulo")
        End If

        If (XmlCorregido Is Nothing) Then
            Return ("Error: el objeto XML corregido es nulo")
        End If

        If (InfoGlobal.PlataformaFiscal.Zona = ZonaAplicacion.Araba) Then
            If (RFirma.EstadoFacturaWeb <> EnumeracionesFiscales.TipoEstadoFactura.Incorrecto) Then
                Return ("Error: solo se admiten líneas con estado 'incorrecto'")
            End If
        End If


        ' Snapshot taken before any change and appended to ResultadosPrevios at the end.
        Dim RFirmaOld As New ResultadoFirmaOld(RFirma)

        Dim SerieXML As String = UtilsXML.BuscarPrimerValorNodoXml(XmlCorregido, "SerieFactura")
        Dim NumeroXML As String = UtilsXML.BuscarPrimerValorNodoXml(XmlCorregido, "NumFactura")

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

        ' Only the header and empty Sujetos, Factura and HuellaTBAI elements are set here; their
        ' contents are copied from the corrected XML after serialization.
        Dim SF As New zuzendu_v1_2.SubsanacionModificacionTicketBAI()
        SF.Cabecera = New zuzendu_v1_2.Cabecera()

        SF.Cabecera.IDVersion = zuzendu_v1_2.IDVersionType.Item10

        ' An empty CodigoSeguimientoWeb gives SUBSANAR; any tracking code gives MODIFICAR.
        If (String.IsNullOrEmpty(RFirma.CodigoSeguimientoWeb)) Then
            SF.Cabecera.Accion = zuzendu_v1_2.AccionType.SUBSANAR
        Else
            SF.Cabecera.Accion = zuzendu_v1_2.AccionType.MODIFICAR
        End If


        SF.Sujetos = New zuzendu_v1_2.Sujetos()
        SF.Factura = New zuzendu_v1_2.Factura()
        SF.HuellaTBAI = New zuzendu_v1_2.HuellaTBAI()
        ' The record's existing signature, cut to 100 characters, goes into the message instead of
        ' a new one.
        SF.SignatureValueFirmaFactura = CadenaLongitudMaxima(RFirma.Firma, 100)

        ' A serialization error is returned as is, before the record is touched.
        Dim Resultado As (DocXml As XmlDocument, [Error] As String) = UtilsXML.SerializaObjeto_ToXmlDocument(SF)
        If (Resultado.Error <> "") Then Return (Resultado.Error)

        ' RFirma changes only once no error can be returned
        RFirma.Fecha = FechaFactura
        ' Chaining fields are refreshed from the previous invoice when the database has it;
        ' otherwise the stored values remain.
        Dim RFAnt As IResultadoFirmaEntity = InfoGlobal.BaseDatos.ResultadoFirmaGet(RFirma.AnteriorSerie, RFirma.AnteriorNumero)
        If (RFAnt IsNot Nothing) Then
            RFirma.AnteriorFecha = InfoGlobal.PlataformaFiscal.FechaToString(RFAnt.Fecha)
            RFirma.AnteriorFirma = RFAnt.Firma
        End If

        'Hay que copiar estos valores del "XmlCorregido" ya que el 'DocCorregido' no tiene todos los IVA desglosados, si existe un tipo más de IVA
        CopiarNodosEntreXML(XmlCorregido, "Sujetos", Resultado.DocXml)
        CopiarNodosEntreXML(XmlCorregido, "Factura", Resultado.DocXml)
        CopiarNodosEntreXML(XmlCorregido, "HuellaTBAI", Resultado.DocXml)

        ' Removes the EncadenamientoFacturaAnterior element present in the generated message after
        ' the copy, so the message carries no previous-invoice chaining.
        Dim NodoAnt As XmlNode = UtilsXML.BuscarPrimerNodoXml(Resultado.DocXml, "EncadenamientoFacturaAnterior")
        If (NodoAnt IsNot Nothing) Then
            NodoAnt.ParentNode.RemoveChild(NodoAnt)
        End If

        ' Re-stamped after the copy, because copying HuellaTBAI replaces its inner XML with the
        ' corrected XML's software values.
        ReasignarHuellaTbaiSoftware(Resultado.DocXml, InfoGlobal)

        ' The stored document is the generated correction message, not the corrected invoice XML.
        Dim CadDoc As String = UtilsXML.SerializaXML_ToString(Resultado.DocXml)
        RFirma.DocumentoFirmadoZIP = CompresionCadenas.ZipString(CadDoc)
        ' Firma is only truncated, not replaced, so it matches the value put in the message and
        ' used for the identifier.
        RFirma.Firma = CadenaLongitudMaxima(RFirma.Firma, 100)
        Dim NifEmisorPropio As String = NifEmisor
        RFirma.Identificativo = CalculoIdentificativo_TicketBAI.IdentificativoTBAI(NifEmisorPropio, RFirma.Fecha, RFirma.Firma)
        RFirma.CodigoQR = CalculoQR_TicketBAI.CadenaCodigoQR(InfoGlobal.PlataformaFiscal.CabeceraURL_QR, RFirma.Identificativo, RFirma.Serie, RFirma.Numero, ImporteTotal)
        RFirma.CodigoSeguimientoWeb = ""
        RFirma.FechaPresentacionWeb = New Date(2000, 1, 1)
        RFirma.MensajeWeb = ""
        ' Same date rule as the Bizkaia corrector: before LROE_FechaInicio the record is
        ' Ignorable, otherwise SinVerificar.
        If (RFirma.Fecha < InfoGlobal.PlataformaFiscal.LROE_FechaInicio) Then
            RFirma.EstadoFacturaWeb = TipoEstadoFactura.Ignorable
            'Siempre será 'Normal' cuando se fije 'Ignorable'
        Else
            RFirma.EstadoFacturaWeb = TipoEstadoFactura.SinVerificar
        End If
        RFirma.TipoEnvioServidor = TipoEnvioServidor.ZuzenduAlta

        If (RFirma.ResultadosPrevios Is Nothing) Then RFirma.ResultadosPrevios = New List(Of ResultadoFirmaOld)
        RFirma.ResultadosPrevios.Add(RFirmaOld)

        Return ("")
    End Function

    ''' <summary>
    ''' Same truncation as in the Bizkaia corrector: at most Longitud leading characters, with
    ''' shorter values unchanged.
    ''' </summary>
    Private Function CadenaLongitudMaxima(ByVal sIn As String, ByVal Longitud As Integer) As String
        Dim LoginSize As Integer = sIn.Length
        If LoginSize <= Longitud Then Return sIn
        Return sIn.Substring(0, Longitud)
    End Function

    ''' <summary>
    ''' Replaces the inner XML of the destination's NombreNodo node with the source's. If either
    ''' document lacks the node, nothing is copied and the destination keeps its empty skeleton
    ''' element.
    ''' </summary>
    Private Sub CopiarNodosEntreXML(ByVal XmlOrigen As XmlDocument, ByVal NombreNodo As String, ByVal XmlDestino As XmlDocument)
        Dim Nodo1 As XmlNode = UtilsXML.BuscarPrimerNodoXml(XmlOrigen, NombreNodo)
        If (Nodo1 Is Nothing) Then Return
        Dim Nodo2 As XmlNode = UtilsXML.BuscarPrimerNodoXml(XmlDestino, NombreNodo)
        If (Nodo2 Is Nothing) Then Return
        Nodo2.InnerXml = Nodo1.InnerXml
    End Sub

    ''' <summary>
    ''' Overwrites license, software name and version with InfoGlobal.InfoSoftware; nodes not found
    ''' are skipped.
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
