Imports System
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.Collections.Generic

Imports System.Net

''' <summary>
''' Modelo de interfaz para la comunicación de facturas con el portal web de una hacienda
''' </summary>
Public Class LROE_AltaAraba
    Implements ILROE_Alta


    Protected OperacionAlta As String = "A00"
    Protected OperacionModificacion As String = "M00"
    Protected OperacionConsulta As String = "C00"
    Protected OperacionAnulacion As String = "AN0"
    Protected URL_Alta As String


    'Sin respuesta
    Protected Shared ListaCodigosError As List(Of String) = New List(Of String) From {"001", "002", "003", "004", "005", "006", "007", "017"}
    'Con respuesta
    Protected Shared ListaCodigosAviso As List(Of String) = New List(Of String) From {"008", "010", "011", "012", "013", "015", "016"}

    ''' <summary>
    ''' Every call of this instance posts to this single URL.
    ''' </summary>
    Sub New(URL_Alta As String)
        Me.URL_Alta = URL_Alta
    End Sub

    ''' <summary>
    ''' Comunica una alta de facturación al portal web de una Hacienda
    ''' </summary>
    ''' <param name="InfoGlobal"></param>
    ''' <returns></returns>
    Public Function ComunicarAltaFactura(InfoGlobal As InfoGlobalControlFiscal, ResultadoFirma As IResultadoFirma) As LROE_RespuestaWeb Implements ILROE_Alta.ComunicarAltaFactura

        Dim DocumentoFirmadoString = ResultadoFirma.DocumentoFirmadoString
        ' The document is sent as the unzipped string. If DocumentoFirmadoString gives Nothing,
        ' UTF8.GetBytes throws ArgumentNullException before the Try, and it reaches the caller.
        Dim RespuestaOld = ComandoRemoto(URL_Alta, InfoGlobal.Certificado, DocumentoFirmadoString)
        Return RespuestaOld

    End Function

    ''' <summary>
    ''' Ejecuta un comando remoto en el portal web de una Hacienda foral
    ''' </summary>
    ''' <param name="URI"></param>
    ''' <param name="Certificado"></param>
    ''' <param name="CuerpoMensaje"></param>
    ''' <returns></returns>
    Private Function ComandoRemoto(URI As String, Certificado As X509Certificate, CuerpoMensaje As String) As LROE_RespuestaWeb

        ' Comprobamos la validez del Certificado
        If Certificado Is Nothing Then
            ' A missing certificate returns the '###' response with this text and sends no
            ' request.
            Return LROE_AltaAraba.GeneraRespuesta(Nothing, "Certificado nulo")
        End If

        ' We correctly encode our text using UTF8 getBytes() and store the result in a Byte array
        Dim ByteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(CuerpoMensaje)

        ' Only WebException is caught. GetResponse also throws it for HTTP error statuses, so a
        ' body sent with a 4xx or 5xx status is never parsed and only ex.Message is kept.
        Try

            ' Building our WebRequest object by calling System.Net.WebRequest.CreateHttp and passing the URI of the webservice as the parameter
            Dim WebRequestObject As HttpWebRequest = DirectCast(WebRequest.CreateHttp(URI), HttpWebRequest)

            ' Using Windows authentication to call webservice via default credentials on our HTTPWebRequest object
            WebRequestObject.UseDefaultCredentials = True

            ' We need to set the Method property of the HttpWebRequest object to "POST" because we will be POSTing XML
            WebRequestObject.Method = "POST" 'Post=Enviar datos ; Get=Recibir Datos

            ' We must set the ContentLength property of the WebRequest to the number of bytes in our Byte array. 
            ' The simplest way of doing this is to use the .Length extension method of the array.
            WebRequestObject.ContentLength = ByteArray.Length

            ' We are posting XML, so need to change ContentType - we use a property of the HttpWebRequest object for this purpose also
            WebRequestObject.ContentType = "application/xml;charset=""utf-8"""

            ' Adding client authentication to our request programatically
            WebRequestObject.ClientCertificates.Add(Certificado)

            ' Define a custom remote certificate validation callback on the object ServicePointManger which will be used in the TLS handshake 
            ' to try and authenticate the website that we will be POSTing to. Our RemoteCertificateValidationCallback matches the delegate signature
            ' RemoteCertificateValidationCallback in the System.Net.Security namespace
            WebRequestObject.ServerCertificateValidationCallback = New RemoteCertificateValidationCallback(AddressOf ValidateServerCertificate)

            ' Post our XML document by writing our byte array to the Stream provided by the HttpWebRequest GetRequestStream method.
            ' The using statement will automatically dispose the object when no longer required
            Using Stream As Stream = WebRequestObject.GetRequestStream
                ' ContentLength was set from ByteArray.Length before the stream was opened, so the
                ' bytes written must be exactly that array.
                Stream.Write(ByteArray, 0, ByteArray.Length)
            End Using
            ' Tomamos la respuesta del comando remoto
            Using WebResponseObject As WebResponse = WebRequestObject.GetResponse

                ' Using the WebResponse object, we create a variable of type HttpWebResponse and call the GetResponseStream method
                ' This method returns a Stream which we pass to a BinaryReader. The using blocks will automatically dispose of the objects
                ' when no longer required, closing the open responses or connections
                Dim WebResponseObject_HttpWebResponse As HttpWebResponse = DirectCast(WebResponseObject, HttpWebResponse)
                Dim ResponseByteArray As Byte() = Nothing ' Byte array that will hold our bytes that make up the HTTP response from the webserver

                ' When the reply carries a Content-Length header, its value, narrowed from Long to
                ' Integer, is the number of bytes read. Otherwise the whole stream is read.
                Using BinaryReader = New BinaryReader(WebResponseObject_HttpWebResponse.GetResponseStream())
                    ' Must specify the number of bytes to return from the BinaryReader. We are using the ContentLength property of our HttpWebResponse object
                    ' to provide this value. We may also want to ensure that the content-length header value was returned correctly before doing this step
                    If WebResponseObject.ContentLength >= 0 Then
                        ResponseByteArray = BinaryReader.ReadBytes(CType(WebResponseObject.ContentLength, Integer))
                    Else
                        Using MemoryStreamRespuesta As New MemoryStream()
                            BinaryReader.BaseStream.CopyTo(MemoryStreamRespuesta)
                            ResponseByteArray = MemoryStreamRespuesta.ToArray()
                        End Using
                    End If
                End Using
                ' The reply is decoded as UTF-8 whatever charset the portal declares.
                Dim ResponseText As String = Encoding.UTF8.GetString(ResponseByteArray)
                ' An empty reply gives the '###' response with 'RespuestaNula'.
                Dim RespuestaOld As LROE_RespuestaWeb = GeneraRespuesta(ResponseText, "RespuestaNula")
                Return RespuestaOld

            End Using

        Catch ex As WebException
            ' Se ha producido un error al realizar la llamada Web
            Return GeneraRespuesta(Nothing, ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Genera una respuesta de tipo LROE_RespuestaWeb a partir de un mensaje de respuesta
    ''' </summary>
    ''' <param name="CuerpoMensaje">Xml con el detalle de una respuesta</param>
    ''' <param name="MensajeError"></param>
    ''' <returns></returns>
    Public Shared Function GeneraRespuesta(CuerpoMensaje As String, Optional MensajeError As String = "RespuestaNula") As LROE_RespuestaWeb
        Dim RespuestaWeb As New LROE_RespuestaWeb
        ' Nothing or an empty body gives Codigo '###', Estado Incorrecta and an empty CSV. No item
        ' is added, and FechaRecepcion keeps its default.
        If String.IsNullOrEmpty(CuerpoMensaje) Then
            RespuestaWeb.Codigo = "###"
            RespuestaWeb.Mensaje = MensajeError
            RespuestaWeb.Estado = EnumeracionesFiscales.TipoRespuestaWeb.Incorrecta
            RespuestaWeb.CSV = ""
            Return RespuestaWeb
        End If

        Dim RespuestaWebItem As New LROE_RespuestaWebItem
        ' The first Estado element becomes the code. When it is absent, the comparison below
        ' yields Incorrecto.
        RespuestaWebItem.Codigo = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "Estado", 0)

        ' Cuando es un mensaje de error el descriptivo no es "MensajeWeb" sino "Descripcion"
        RespuestaWebItem.Mensaje = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "Descripcion", 0)

        ' Guardamos el estado (siempre es 00 cuando todo ha ido bien, cualquier otro código significara que ha sido erroneo)
        If (RespuestaWebItem.Codigo = "00") Then
            RespuestaWebItem.EstadoFactura = EnumeracionesFiscales.TipoEstadoFactura.Correcto
        Else
            RespuestaWebItem.EstadoFactura = EnumeracionesFiscales.TipoEstadoFactura.Incorrecto
        End If

        ' Guardamos la informacion de TBAI y CSV
        RespuestaWebItem.IdentificativoTBAI = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "IdentificadorTBAI", 0)

        ' Obtenemos el error
        Dim PosInicio = 0
        ' Codigo and Descripcion are both read from PosInicio. The loop stops as soon as either is
        ' not found.
        While True
            Dim CodigoMensaje = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "Codigo", PosInicio)

            If CodigoMensaje Is Nothing Then
                Exit While
            Else
                Dim DescripcionMensaje = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "Descripcion", PosInicio)

                If DescripcionMensaje Is Nothing Then
                    Exit While
                Else
                    ' '005' overrides the state taken from Estado. Even with Estado '00', the item
                    ' reads YaPresentada and the overall Estado below ends as Incorrecta.
                    If (CodigoMensaje = "005") Then ' El mensaje es que ya Existe ese FOLIO
                        RespuestaWebItem.ErrorDocYaRegistrado = True
                        RespuestaWebItem.EstadoFactura = EnumeracionesFiscales.TipoEstadoFactura.YaPresentada
                    End If
                    ' '005' is also in ListaCodigosError. A code in neither list is dropped here
                    ' and appears in neither ListaErrores nor ListaAvisos.
                    If LROE_AltaAraba.ListaCodigosError.Contains(CodigoMensaje) Then
                        RespuestaWebItem.ListaErrores.Add(New CodigoDescripcion(CodigoMensaje, DescripcionMensaje))
                    Else
                        If LROE_AltaAraba.ListaCodigosAviso.Contains(CodigoMensaje) Then
                            RespuestaWebItem.ListaAvisos.Add(New CodigoDescripcion(CodigoMensaje, DescripcionMensaje))
                        End If
                    End If
                End If
            End If
        End While

        RespuestaWeb.Codigo = RespuestaWebItem.Codigo
        RespuestaWeb.Mensaje = RespuestaWebItem.Mensaje

        ' Only Correcto maps to Correcta. Incorrecto and YaPresentada both give Incorrecta.
        If (RespuestaWebItem.EstadoFactura = EnumeracionesFiscales.TipoEstadoFactura.Correcto) Then
            RespuestaWeb.Estado = EnumeracionesFiscales.TipoRespuestaWeb.Correcta
        Else
            RespuestaWeb.Estado = EnumeracionesFiscales.TipoRespuestaWeb.Incorrecta
        End If

        ' CSV is Nothing when the body has no CSV element.
        RespuestaWeb.CSV = UtilsXML.ExtraerValorCampo(CuerpoMensaje, "CSV", 0)

        Try
            ' A missing or malformed FechaRecepcion falls back to the fixed date below instead of
            ' failing the whole response.
            RespuestaWeb.FechaRecepcion = DateTime.ParseExact(UtilsXML.ExtraerValorCampo(CuerpoMensaje, "FechaRecepcion", 0), "dd-MM-yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception
            RespuestaWeb.FechaRecepcion = New Date(2000, 1, 1)
        End Try

        ' Exactly one item is added for each parsed reply.
        RespuestaWeb.Items.Add(RespuestaWebItem)
        Return RespuestaWeb

    End Function

    Private Function DecodificaTipoRespuesta(sCadenaTipoRespuesta As String) As EnumeracionesFiscales.TipoRespuestaWeb
        Select Case sCadenaTipoRespuesta
            Case "Correcto"
                Return EnumeracionesFiscales.TipoRespuestaWeb.Correcta
            Case "Parcialmente correcto"
                Return EnumeracionesFiscales.TipoRespuestaWeb.ParcialmenteCorrecta
            Case "Incorrecto"
                Return EnumeracionesFiscales.TipoRespuestaWeb.Incorrecta
            Case Else
                Return EnumeracionesFiscales.TipoRespuestaWeb.Incorrecta
        End Select
    End Function

    ''' <summary>
    ''' Interfaz de seguridad para asegurar que el servidor web al que nos conectamos 
    ''' es seguro e inspira confianza
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="CertificateServer"></param>
    ''' <param name="chain"></param>
    ''' <param name="policyErrors"></param>
    ''' <returns></returns>
    Private Function ValidateServerCertificate(ByVal sender As Object, ByVal CertificateServer As X509Certificate, ByVal chain As X509Chain, ByVal policyErrors As SslPolicyErrors) As Boolean
        'Qué servidor Web con la dirección URI "sender" nos envía su cert con los datos "CertificateServer" para que autentifiquemos sus datos
        ' Solo lo aceptamos si la validación del certificado no presenta errores
        Return policyErrors = SslPolicyErrors.None
    End Function

End Class
