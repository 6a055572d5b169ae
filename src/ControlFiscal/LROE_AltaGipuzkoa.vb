' Posts a signed invoice document over HTTPS with a client certificate and turns the XML reply
' into an LROE_RespuestaWeb. ComunicarAltaFactura passes the signed string and the certificate
' from InfoGlobal to ComandoRemoto. ComandoRemoto POSTs the UTF-8 bytes to the URL given at
' construction, reads the whole reply and hands it to GeneraRespuesta. Failures also go through
' GeneraRespuesta: a null certificate or a WebException becomes a response with code "###" and the
' error text. Reply codes are sorted into errors and warnings using two shared code lists.
Imports ControlFiscal.EnumeracionesFiscales
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates

Public Class LROE_AltaGipuzkoa
    Implements ILROE_Alta

    Protected OperacionAlta As String = "A00"
    Protected OperacionModificacion As String = "M00"
    Protected OperacionConsulta As String = "C00"
    Protected OperacionAnulacion As String = "AN0"

    Protected URL_Alta As String

    ''' <summary>
    ''' Shared by all instances. A reply code in this list is stored as an error. A code in
    ''' ListaCodigosAviso is stored as a warning. The two lists have no code in common, and a code
    ''' in neither, such as "009" or "014", is not recorded.
    ''' </summary>
    Protected Shared ListaCodigosError As New List(Of String) From {"001", "002", "003", "004", "005", "006", "007", "017"}

    Protected Shared ListaCodigosAviso As New List(Of String) From {"008", "010", "011", "012", "013", "015", "016"}


    Public Sub New(URL_Alta As String)
        Me.URL_Alta = URL_Alta
    End Sub

    ''' <summary>
    ''' Only DocumentoFirmadoString of the signature result is sent. A missing certificate gives a
    ''' failed response rather than an exception.
    ''' </summary>
    Public Function ComunicarAltaFactura(InfoGlobal As InfoGlobalControlFiscal,
                                         ResultadoFirma As IResultadoFirma) As LROE_RespuestaWeb Implements ILROE_Alta.ComunicarAltaFactura

        Dim XML_Firmado As String = ResultadoFirma.DocumentoFirmadoString

        Dim Respuesta_LROE_XML As LROE_RespuestaWeb = ComandoRemoto(Me.URL_Alta,
                                                                    InfoGlobal.Certificado,
                                                                    XML_Firmado)

        Return Respuesta_LROE_XML

    End Function

    Private Function ComandoRemoto(ByVal URI As String,
                            ByVal Certificado As System.Security.Cryptography.X509Certificates.X509Certificate,
                            CuerpoMensaje As String) As LROE_RespuestaWeb

        ' This is checked before any connection is made, so a missing certificate is reported with
        ' code "###" without a network round trip.
        If Certificado Is Nothing Then
            Return GeneraRespuesta(Nothing, "Certificado nulo")
        End If

        'Convertimos el mensaje a bytes UTF8 (!!!! NO USAR EL DE ASCII, ALTERA LOS CARACTERES ACENTUADOS Y NO VALE, SE PIERDEN)
        Dim BytesRequest() As Byte = System.Text.Encoding.UTF8.GetBytes(CuerpoMensaje)

        ' Only WebException is caught. That covers connection failures, TLS failures and
        ' non-success HTTP statuses; for these the reply body is not parsed and only the exception
        ' text is kept.
        Try

            'creamos la solicitud
            Dim RequestWB As HttpWebRequest = HttpWebRequest.CreateHttp(URI)
            RequestWB.UseDefaultCredentials = True
            RequestWB.Method = "POST"
            ' The length must be the byte count, not the string length: accented characters take
            ' more than one UTF-8 byte each.
            RequestWB.ContentLength = BytesRequest.Length
            RequestWB.ContentType = "application/xml;charset=""utf-8"""

            'Añadimos el certificado a la solicitud
            RequestWB.ClientCertificates.Add(Certificado)

            'Establecemos la función ixverenda para validar el certificado de servidor.
            RequestWB.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(AddressOf ValidateServerCertificate)

            'Escribimos los datos en el objeto request stream del objeto HttpWebRequest
            Using StreamRQ As Stream = RequestWB.GetRequestStream()
                StreamRQ.Write(BytesRequest, 0, BytesRequest.Length)
            End Using

            'Obtenemos la respuesta 
            Using ResponseWB As WebResponse = RequestWB.GetResponse()

                'Obtenemos el stream de la respuesta
                Dim HttpWR As HttpWebResponse = CType(ResponseWB, HttpWebResponse)

                Dim respuestaServidor() As Byte = Nothing

                ' ContentLength is -1 when the server sends no length, for example a chunked
                ' reply; then the whole stream is copied through a MemoryStream. Otherwise exactly
                ' that many bytes are read, so a length of 512 gives ReadBytes(512).
                Using BinaryRRS = New BinaryReader(HttpWR.GetResponseStream())

                    'Leemos el mensaje de respuesta
                    If ResponseWB.ContentLength >= 0 Then
                        respuestaServidor = BinaryRRS.ReadBytes(CInt(ResponseWB.ContentLength))
                    Else
                        Using MemoriaRespuesta As New MemoryStream
                            BinaryRRS.BaseStream.CopyTo(MemoriaRespuesta)
                            respuestaServidor = MemoriaRespuesta.ToArray()
                        End Using
                    End If

                End Using

                'Convertimos la respuesta en una cadena de caracteres de UTF8 (NO VALE LA COFIFICACION ASCII, PIERDES CARACTERES ACENTUADOS)
                Dim mensajeRespuesta As String = System.Text.Encoding.UTF8.GetString(respuestaServidor)

                Return GeneraRespuesta(mensajeRespuesta)

            End Using

        Catch ex As WebException
            'Mensaje de error proveniente de la respuesta del servidor web
            Return GeneraRespuesta(Nothing, ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' An empty or null body yields an Incorrecta response with code "###", the given error text,
    ''' an empty CSV and no items. Any other body yields exactly one item built from the XML fields.
    ''' </summary>
    Public Shared Function GeneraRespuesta(CuerpoMensaje As String, Optional MensajeError As String = "RespuestaNula") As LROE_RespuestaWeb

        Dim Resp As New LROE_RespuestaWeb

        If String.IsNullOrEmpty(CuerpoMensaje) Then
            Resp.Codigo = "###"
            Resp.Mensaje = MensajeError
            Resp.Estado = TipoRespuestaWeb.Incorrecta
            Resp.CSV = ""
            Return Resp
        End If

        Dim RespItem As New LROE_RespuestaWebItem

        RespItem.Codigo = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "Estado")
        RespItem.Mensaje = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "Descripcion")

        If RespItem.Codigo = "00" Then
            RespItem.EstadoFactura = TipoEstadoFactura.Correcto
        Else
            RespItem.EstadoFactura = TipoEstadoFactura.Incorrecto
        End If

        RespItem.IdentificativoTBAI = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "IdentificadorTBAI")

        Dim x As Integer = 0
        Dim ErrorDocYaRegistrado As Boolean = False

        'Extraemos el resto de campos de respuesta de la operación
        Do

            Dim Codigo As String = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "Codigo", x)

            If Codigo Is Nothing Then
                Exit Do
            End If

            Dim Descripcion As String = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "Descripcion", x)

            If Descripcion Is Nothing Then
                Exit Do
            End If

            ' Code App overrides the state to YaPresentada, so the overall Estado stays
            ' Incorrecta even though the invoice is already on record.
            If Codigo = "005" Then
                'Estado Factura = Codigo 005
                RespItem.ErrorDocYaRegistrado = True
                RespItem.EstadoFactura = TipoEstadoFactura.YaPresentada
            End If

            ' "005" is both stored as an error here and, above, sets the state to YaPresentada.
            If ListaCodigosError.Contains(Codigo) Then
                RespItem.ListaErrores.Add(New CodigoDescripcion(Codigo, Descripcion))
            ElseIf ListaCodigosAviso.Contains(Codigo) Then
                RespItem.ListaAvisos.Add(New CodigoDescripcion(Codigo, Descripcion))
            End If

        Loop

        Resp.Codigo = RespItem.Codigo
        Resp.Mensaje = RespItem.Mensaje

        ' The overall state follows the item: only a "00" status without a "005" code gives
        ' Correcta.
        If RespItem.EstadoFactura = TipoEstadoFactura.Correcto Then
            Resp.Estado = TipoRespuestaWeb.Correcta
        Else
            Resp.Estado = TipoRespuestaWeb.Incorrecta
        End If

        Resp.CSV = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "CSV")

        ' Parsing uses the invariant culture, day-month-year order and a 24-hour clock. A missing
        ' or differently formatted value throws, and the fixed fallback below is used instead of
        ' failing the whole response.
        Try
            Resp.FechaRecepcion =
                Date.ParseExact(UtilsXML.ExtraerValorCampo(CuerpoMensaje, "FechaRecepcion"), "dd-MM-yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception
            Resp.FechaRecepcion = New Date(2000, 1, 1)
        End Try

        Resp.Items.Add(RespItem)

        Return Resp

    End Function

    ''' <summary>
    ''' Only "Correcto" and "Parcialmente correcto" map to a non-failed value; any other text maps
    ''' to Incorrecta.
    ''' </summary>
    Private Function DecodificaTipoRespuesta(ByVal sCadenaTipoRespuesta As String) As TipoRespuestaWeb

        Select Case sCadenaTipoRespuesta

            Case "Correcto"
                Return TipoRespuestaWeb.Correcta

            Case "Parcialmente correcto"
                Return TipoRespuestaWeb.ParcialmenteCorrecta

            Case "Incorrecto"
                Return TipoRespuestaWeb.Incorrecta

            Case Else
                Return TipoRespuestaWeb.Incorrecta

        End Select

    End Function

    'Valida el certificado de servidor con la comprobación estándar del sistema
    Private Function ValidateServerCertificate(ByVal sender As Object, ByVal CertificateServer As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        ' Any policy error, such as a name mismatch or an untrusted chain, rejects the connection.
        ' The request then fails with a WebException that ComandoRemoto catches.
        Return sslPolicyErrors = SslPolicyErrors.None
    End Function

End Class
