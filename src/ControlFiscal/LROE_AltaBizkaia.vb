Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Text
Imports ControlFiscal.EnumeracionesFiscales

' A class that PlataformaFiscal_TicketBAI_v1_2 creates but the files do not hold, written from its
' callers and from the Bizkaia (Batuz) submission it stands for: the signed TicketBAI goes, in
' Base64, inside an LROE 240 (or 140) income record, compressed with gzip, with the
' eus-bizkaia-n3-* headers that name the model, chapter and sender; the answer comes back in
' the eus-bizkaia-n3-* answer headers and, on errors, in the body.

''' <summary>
''' Comunicación de altas de facturas al LROE de Bizkaia.
''' </summary>
Public Class LROE_AltaBizkaia
    Implements ILROE_Alta

    Protected URL_Alta As String

    Sub New(URL_Alta As String)
        Me.URL_Alta = URL_Alta
    End Sub

    Public Function ComunicarAltaFactura(InfoGlobal As InfoGlobalControlFiscal, ResultadoFirma As IResultadoFirma) As LROE_RespuestaWeb Implements ILROE_Alta.ComunicarAltaFactura

        ' A missing certificate returns at once, before any body is built or any connection is
        ' opened.
        If InfoGlobal.Certificado Is Nothing Then Return LROE_AltaGipuzkoa.GeneraRespuesta(Nothing, "Certificado nulo")

        Dim Presentador = InfoGlobal.InfoPresentador
        ' Any presenter type other than PersonaJuridica counts as a natural person and gets model
        ' 140. Only PersonaJuridica gets model 240.
        Dim PersonaFisica As Boolean = (Presentador.TipoPresentador <> TipoPresentador.PersonaJuridica)
        Dim Modelo As String = If(PersonaFisica, "140", "240")
        ' Trim only cuts the ends. With Apellido1 "A", an empty Apellido2 and RazonNombre "B", the
        ' result is "A  B", with the double space kept.
        Dim Nombre As String = If(PersonaFisica, (Presentador.Apellido1 & " " & Presentador.Apellido2 & " " & Presentador.RazonNombre).Trim(), Presentador.RazonNombre)
        Dim NIF As String = Presentador.IDFiscal.ValorID
        ' The exercise year comes from the signed invoice's date, not from the current clock.
        Dim Ejercicio As String = ResultadoFirma.Fecha.Year.ToString()
        ' The signed XML is turned into UTF-8 bytes and then into Base64. Its markup therefore
        ' sits inside the TicketBai element as plain text and needs no escaping.
        Dim TicketBase64 As String = Convert.ToBase64String(Encoding.UTF8.GetBytes(ResultadoFirma.DocumentoFirmadoString))

        ' The prefix in Raiz must match the one declared in EspacioNombres. Both are picked by the
        ' same flag, so they stay paired.
        Dim Raiz As String = If(PersonaFisica, "lrpficfcsgap:LROEPF140IngresosConFacturaConSGAltaPeticion", "lrpjfecsgap:LROEPJ240FacturasEmitidasConSGAltaPeticion")
        Dim EspacioNombres As String = If(PersonaFisica,
            "xmlns:lrpficfcsgap=""https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/LROE_PF_140_1_1_Ingresos_ConfacturaConSG_AltaPeticion_V1_0_2.xsd""",
            "xmlns:lrpjfecsgap=""https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/LROE_PJ_240_1_1_FacturasEmitidas_ConSG_AltaPeticion_V1_0_2.xsd""")
        Dim Cuerpo As New StringBuilder
        Cuerpo.Append($"<?xml version=""1.0"" encoding=""UTF-8""?><{Raiz} {EspacioNombres}>")
        Cuerpo.Append($"<Cabecera><Modelo>{Modelo}</Modelo><Capitulo>1</Capitulo><Subcapitulo>1.1</Subcapitulo><Operacion>A00</Operacion><Version>1.0</Version><Ejercicio>{Ejercicio}</Ejercicio>")
        ' SecurityElement.Escape replaces the characters < > & " ' with XML entities, so the NIF
        ' and name cannot break the body.
        Cuerpo.Append($"<ObligadoTributario><NIF>{System.Security.SecurityElement.Escape(NIF)}</NIF><ApellidosNombreRazonSocial>{System.Security.SecurityElement.Escape(Nombre)}</ApellidosNombreRazonSocial></ObligadoTributario></Cabecera>")
        If PersonaFisica Then
            ' Only the model 140 record carries an epigraph, and only the first one from the
            ' signed result is sent.
            Cuerpo.Append($"<Ingresos><Ingreso><TicketBai>{TicketBase64}</TicketBai><Renta><DetalleRenta><Epigrafe>{System.Security.SecurityElement.Escape(PrimerEpigrafe(ResultadoFirma))}</Epigrafe></DetalleRenta></Renta></Ingreso></Ingresos>")
        Else
            Cuerpo.Append($"<FacturasEmitidas><FacturaEmitida><TicketBai>{TicketBase64}</TicketBai></FacturaEmitida></FacturasEmitidas>")
        End If
        Cuerpo.Append($"</{Raiz}>")

        ' The JSON is built by string concatenation. Quotes are removed from the name so it cannot
        ' close its string value early.
        Dim DatosN3 As String = "{""con"":""LROE"",""apa"":""1.1"",""inte"":{""nif"":""" & NIF & """,""nrs"":""" & Nombre.Replace("""", "") & """},""drs"":{""mode"":""" & Modelo & """,""ejer"":""" & Ejercicio & """}}"

        Try
            Dim Comprimido() As Byte
            Using ms As New MemoryStream()
                ' The GZipStream must be disposed before ms.ToArray so that its final block and
                ' trailer are written. MemoryStream.ToArray still works after the gzip stream has
                ' closed it.
                Using gz As New GZipStream(ms, CompressionMode.Compress)
                    Dim b = Encoding.UTF8.GetBytes(Cuerpo.ToString())
                    gz.Write(b, 0, b.Length)
                End Using
                Comprimido = ms.ToArray()
            End Using

            Dim Peticion As HttpWebRequest = HttpWebRequest.CreateHttp(URL_Alta)
            Peticion.Method = "POST"
            Peticion.ContentType = "application/octet-stream"
            Peticion.Headers.Add("Content-Encoding", "gzip")
            Peticion.Headers.Add("eus-bizkaia-n3-version", "1.0")
            Peticion.Headers.Add("eus-bizkaia-n3-content-type", "application/xml")
            Peticion.Headers.Add("eus-bizkaia-n3-data", DatosN3)
            ' The length is that of the compressed bytes, which are exactly what is written below.
            Peticion.ContentLength = Comprimido.Length
            ' The presenter's certificate is offered as the TLS client certificate for the
            ' request.
            Peticion.ClientCertificates.Add(InfoGlobal.Certificado)
            Using s = Peticion.GetRequestStream()
                s.Write(Comprimido, 0, Comprimido.Length)
            End Using

            ' GetResponse raises a WebException for error status codes, so those responses reach
            ' the Catch without this body being read.
            Using Respuesta = CType(Peticion.GetResponse(), HttpWebResponse)
                Dim Texto As String
                Using lector As New StreamReader(Respuesta.GetResponseStream(), Encoding.UTF8)
                    Texto = lector.ReadToEnd()
                End Using
                Return LeeRespuesta(Respuesta.Headers, Texto, ResultadoFirma)
            End Using
        Catch ex As WebException
            ' Only WebException is caught. Any other exception reaches the caller.
            Return LROE_AltaGipuzkoa.GeneraRespuesta(Nothing, ex.Message)
        End Try
    End Function

    Private Shared Function PrimerEpigrafe(ResultadoFirma As IResultadoFirma) As String
        ' An empty string is returned when there is no epigraph list or the list is empty, which
        ' produces an empty Epigrafe element.
        If ResultadoFirma.InfoEpigrafes Is Nothing OrElse ResultadoFirma.InfoEpigrafes.Count = 0 Then Return ""
        Return ResultadoFirma.InfoEpigrafes(0).Epigrafe
    End Function

    ''' <summary>
    ''' eus-bizkaia-n3-tipo-respuesta says Correcto, Parcialmente correcto or Incorrecto; the
    ''' identifier (CSV) and the error code and message come in their own headers.
    ''' </summary>
    Private Shared Function LeeRespuesta(Cabeceras As WebHeaderCollection, Cuerpo As String, ResultadoFirma As IResultadoFirma) As LROE_RespuestaWeb
        Dim Resp As New LROE_RespuestaWeb
        ' Appending "" turns a missing header, which reads as Nothing, into an empty string.
        Dim Tipo As String = Cabeceras("eus-bizkaia-n3-tipo-respuesta") & ""
        ' The comparison ignores case and surrounding spaces. An empty or unknown value falls to
        ' Incorrecta.
        Select Case Tipo.Trim().ToLowerInvariant()
            Case "correcto" : Resp.Estado = TipoRespuestaWeb.Correcta
            Case "parcialmente correcto" : Resp.Estado = TipoRespuestaWeb.ParcialmenteCorrecta
            Case Else : Resp.Estado = TipoRespuestaWeb.Incorrecta
        End Select
        Resp.Codigo = Cabeceras("eus-bizkaia-n3-codigo-respuesta") & ""
        Resp.Mensaje = Cabeceras("eus-bizkaia-n3-mensaje-respuesta") & ""
        Resp.CSV = Cabeceras("eus-bizkaia-n3-identificativo") & ""
        ' The reception time is taken from the local clock, not from any response header.
        Resp.FechaRecepcion = Date.Now

        Dim Item As New LROE_RespuestaWebItem
        Item.FacturaSerie = ResultadoFirma.Serie
        Item.FacturaNumero = ResultadoFirma.Numero
        Item.FacturaFecha = ResultadoFirma.Fecha
        Item.IdentificativoTBAI = ResultadoFirma.Identificativo
        ' The error code and description are read from the response body, while the overall status
        ' comes from the headers.
        Item.Codigo = UtilsXML.ExtraerValorCampo(Cuerpo, "Codigo")
        Item.Mensaje = UtilsXML.ExtraerValorCampo(Cuerpo, "Descripcion")
        Select Case Resp.Estado
            Case TipoRespuestaWeb.Correcta : Item.EstadoFactura = TipoEstadoFactura.Correcto
            Case TipoRespuestaWeb.ParcialmenteCorrecta : Item.EstadoFactura = TipoEstadoFactura.AceptadoConErrores
            Case Else : Item.EstadoFactura = TipoEstadoFactura.Incorrecto
        End Select
        ' An error entry is added only when the body held a non-empty Codigo.
        If Item.Codigo <> "" Then Item.ListaErrores.Add(New CodigoDescripcion(Item.Codigo, Item.Mensaje))
        ' Exactly one item is added, matching the single invoice sent per call.
        Resp.Items.Add(Item)
        Return Resp
    End Function

End Class
