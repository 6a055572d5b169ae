Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Imports Perifericos


''' <summary>
''' Turns an image into a JSON print request and posts it over HTTP to a printer endpoint on port
''' 8887, returning error text or an empty string. StreamConvert builds the body that StreamSend
''' then posts.
''' </summary>
Public Class PostImpresionPaytefImageSender
    Inherits PostImpresionBaseSender(Of Image)

    Private Const PORT As Integer = 8887

    Private Const TIMEOUT As Integer = 20

    Private mImgFormat As System.Drawing.Imaging.ImageFormat
    Private mUriPaytefDestino As Uri

    Sub New(hostAddress As String, formatoParaEnvio As System.Drawing.Imaging.ImageFormat)
        mImgFormat = formatoParaEnvio
        Try
            mUriPaytefDestino = New Uri( _
                "http://" & hostAddress & ":" & CStr(PORT) & "/printer/print")
        Catch ex As Exception
            mUriPaytefDestino = Nothing
        End Try

    End Sub
    Public Overrides Function StreamConvert(objEnvio As System.Drawing.Image) As System.IO.MemoryStream

        Dim stResultado As New MemoryStream

        ' The image format comes from the constructor.
        objEnvio.Save(stResultado, mImgFormat)

        ' The image bytes travel as Base64 text inside the JSON body, marked with contentType
        ' "image".
        Dim reqImpresionPaytef As New HAL_PrnMatrix_PaytefImpl.DataContract_Paytef_PrinterPrint With {
            .contentType = "image",
            .content = Convert.ToBase64String(stResultado.ToArray)
        }
        ' The image bytes were already copied into the Base64 text, so the buffer is no longer
        ' used.
        stResultado.Close()
        stResultado.Dispose()
        ' The request is serialised with default settings, so unlike the reply settings, null
        ' members are written into the JSON.
        Return New MemoryStream(System.Text.Encoding.UTF8.GetBytes(Newtonsoft.Json.JsonConvert.SerializeObject(reqImpresionPaytef)))

    End Function

    Public Overrides Function StreamSend(st As System.IO.MemoryStream, DescripcionEnvio As String) As String
        ' An empty string means success.
        If mUriPaytefDestino Is Nothing Then Return "Destino incorrecto"


        ' ContentLength is taken from the stream's full length and must match the bytes written
        ' below.
        Dim count As Integer = CInt(st.Length)
        Dim Request = DirectCast(HttpWebRequest.Create(mUriPaytefDestino), HttpWebRequest)


        Request.Method = "POST"
        Request.ContentType = "application/json"
        Request.ContentLength = count
        ' The timeout is in milliseconds, so 20 seconds becomes 20000.
        Request.Timeout = 1000 * TIMEOUT

        Dim oReqStream As Stream = Request.GetRequestStream()
        ' ToArray copies the whole buffer whatever the stream position is, so the stream need not
        ' be rewound first.
        oReqStream.Write(st.ToArray, 0, count)
        oReqStream.Close()

        ' This method has no Try block, so network, HTTP and JSON errors reach the caller as
        ' exceptions.
        Dim ResponsefromServer As HttpWebResponse = DirectCast(Request.GetResponse(), HttpWebResponse)
        Dim reqstream As StreamReader = New StreamReader(ResponsefromServer.GetResponseStream())

        Dim json As String = reqstream.ReadToEnd().ToString
        reqstream.Close()
        ResponsefromServer.Close()

        Dim settings As JsonSerializerSettings = New JsonSerializerSettings()

        settings.NullValueHandling = NullValueHandling.Ignore
        ' Unknown fields in the reply are ignored during deserialisation.
        settings.MissingMemberHandling = MissingMemberHandling.Ignore

        ' The reply is always read in the 200-response shape, whatever its content.
        Dim r200 As Perifericos.HAL_PrnMatrix_PaytefImpl.DataContract_Paytef_PrinterPrint_Resp200 = JsonConvert.DeserializeObject(Of Perifericos.HAL_PrnMatrix_PaytefImpl.DataContract_Paytef_PrinterPrint_Resp200)(json, settings)

        ' When success is false, the terminal's message is both logged and returned to the caller
        ' as the error text.
        If Not r200.result.success Then
            zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN Recibido: {0}", r200.result.message)
            Return r200.result.message
        End If

        Return ""

    End Function

End Class
