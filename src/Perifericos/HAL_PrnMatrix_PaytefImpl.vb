Imports System.IO
Imports System.Net

''' <summary>
''' Sends a print job to a terminal's HTTP print service: the printer bytes are Base64-encoded
''' inside a JSON body, posted, and the JSON reply is checked for a success flag.
''' </summary>
Public Class HAL_PrnMatrix_PaytefImpl
    Inherits HAL_PrnMatrix

    Private mAddress As String
    Private mPort As Integer = 8887
    ''' <summary>
    ''' Request timeout in seconds, converted to milliseconds in zPrint.
    ''' </summary>
    Private mTimeout As Integer = 20
    ''' <summary>
    ''' When True, zPrint logs both the JSON sent and the raw reply.
    ''' </summary>
    Private mEstoyEnDebug As Boolean = False

    Public Sub New(Nombre As String, DireccionIp As String)
        MyBase.New(Nombre)
        mAddress = DireccionIp
    End Sub


    ''' <summary>
    ''' Every failure is logged and swallowed. The caller always gets 0 and cannot detect a
    ''' failed print.
    ''' </summary>
    Public Overrides Function Imprimir(szString As StringBuilderImpresion) As Integer
        Try
            zPrint(szString)
        Catch exWeb As WebException
            ' A WebException that carries a response, such as an HTTP error status, has its
            ' body logged. A timeout or refused connection has no response, so only the
            ' message is logged.
            Using wresp As HttpWebResponse = CType(exWeb.Response, HttpWebResponse)
                If wresp IsNot Nothing Then
                    Using streamReader As New System.IO.StreamReader(wresp.GetResponseStream())
                        Dim contenido As String = streamReader.ReadToEnd()
                        zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN WebException respuesta: {0}", contenido)
                    End Using
                Else
                    zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN WebException {0}", exWeb.Message)
                End If
            End Using
        Catch ex As Exception
            zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN Exception {0}", ex.Message)
        End Try


        Return 0
    End Function


    ''' <summary>
    ''' Any exception here, from the network, the response or deserialization, propagates to
    ''' Imprimir, which logs it.
    ''' </summary>
    Private Sub zPrint(contenido As StringBuilderImpresion)
        Dim url As Uri = New Uri(String.Format("http://{0}:{1}/printer/print", mAddress, mPort))
        ' Only contentType and content are set here; pinpad "*", generateImage False and
        ' usePrinter True keep their contract defaults and are serialized too.
        Dim datosDef As DataContract_Paytef_PrinterPrint = New DataContract_Paytef_PrinterPrint With {
                .contentType = "esc_pos",
                .content = Convert.ToBase64String(contenido.DameCadenaBytesImpresion)
                }
        Dim jsonDef As String = Newtonsoft.Json.JsonConvert.SerializeObject(datosDef)
        ' The length of this UTF-8 array, not of the JSON string, is what ContentLength needs.
        Dim postBytes = System.Text.Encoding.UTF8.GetBytes(jsonDef)

        Dim request As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
        request.Method = "POST"
        request.ContentType = "application/json"
        ' Must equal the number of bytes written to the request stream below.
        request.ContentLength = postBytes.Length
        ' Seconds to milliseconds: 20 gives 20000 ms.
        request.Timeout = mTimeout * 1000

        If mEstoyEnDebug Then
            zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN Enviando: {0}", jsonDef)
        End If

        ' The body must be written and the stream closed before GetResponse, or the request is not
        ' complete.
        Dim datastream As Stream = CType(request.GetRequestStream(), Stream)
        datastream.Write(postBytes, 0, postBytes.Length)
        datastream.Close()

        Dim strRespuesta As String
        ' A non-success HTTP status makes GetResponse throw a WebException, which Imprimir logs
        ' with the response body.
        Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
            Using reader As New StreamReader(response.GetResponseStream())
                strRespuesta = reader.ReadToEnd()
            End Using
        End Using

        If mEstoyEnDebug Then
            zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN Recibido: {0}", strRespuesta)
        End If

        Dim settingsDeser As New Newtonsoft.Json.JsonSerializerSettings
        settingsDeser.NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore
        settingsDeser.MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore
        ' Ignoring unknown and null members keeps extra response fields from throwing.
        Dim respuestaDesp As DataContract_Paytef_PrinterPrint_Resp200 = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataContract_Paytef_PrinterPrint_Resp200)(strRespuesta, settingsDeser)


        ' A body without "result" leaves result as Nothing. The resulting
        ' NullReferenceException is caught and logged in Imprimir.
        If Not respuestaDesp.result.success Then
            zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN Recibido: {0}", respuestaDesp.result.message)
        End If

    End Sub

#Region "DataContracts"
    ''' <summary>
    ''' Property names are serialized as written, so they form the JSON keys of the request body.
    ''' </summary>
    <Serializable()> Public Class DataContract_Paytef_PrinterPrint
        Public Property pinpad As String = "*"
        Public Property contentType As String = "image"
        Public Property content As String = ""
        Public Property generateImage As Boolean = False
        Public Property usePrinter As Boolean = True
    End Class

    <Serializable()> Public Class DataContract_Paytef_PrinterPrint_ReceiptUpload
        Public Property upload As Boolean = True
        Public Property showOnScreenSeconds As Integer = 90
    End Class

    ''' <summary>
    ''' Expected shape of a successful reply: a result object with success and message, plus a
    ''' version string.
    ''' </summary>
    <Serializable()> Public Class DataContract_Paytef_PrinterPrint_Resp200
        Public Property result As DataContract_Paytef_PrinterPrint_Resp200_Result
        Public Property version As String
    End Class

    <Serializable()> Public Class DataContract_Paytef_PrinterPrint_Resp200_Result
        Public Property success As Boolean
        Public Property message As String
    End Class


    ''' <summary>
    ''' Shape of an error reply, with an error object holding code and description.
    ''' </summary>
    <Serializable()> Public Class DataContract_Paytef_Resp500
        Public Property [error] As DataContract_Paytef_Resp500_Error
        Public Property version As String
    End Class

    <Serializable()> Public Class DataContract_Paytef_Resp500_Error
        Public Property code As String
        Public Property description As String
    End Class
#End Region

End Class
