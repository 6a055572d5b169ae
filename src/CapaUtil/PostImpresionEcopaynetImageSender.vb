' Sends print jobs to an Ecopaynet terminal as JSON over HTTP. The constructor builds the endpoint
' from the host plus a fixed port and path, and leaves it Nothing if the result is not a valid
' URI. StreamConvert wraps the image in an Ecopaynet print request and serializes it to UTF-8 JSON
' bytes. StreamSend POSTs those bytes and returns an empty string, the terminal's error text, or
' the message of any exception.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Imports Perifericos

Imports CapaUtil.Ecopaynet.Peticion
Imports CapaUtil.Ecopaynet.respuesta

''' <summary>
''' Adaptador de envio de la transmisiones de imagen a Ecopaynet.
''' </summary>
''' <remarks>
''' Implementa el envio de impresiones sobre Ecopaynet
''' </remarks>
Public Class PostImpresionEcopaynetImageSender
    Inherits PostImpresionBaseSender(Of Image)


    Private Const PORT As Integer = 2031
    Private Const URL_SUFIJO As String = "ecopayPOS"

    Private Const TIMEOUT As Integer = 20

    Private mImgFormat As System.Drawing.Imaging.ImageFormat = ImageFormat.Png
    Private mUriEcopaynetDestino As Uri

    Sub New(hostAddress As String)

        Try
            ' The host is placed before the fixed port, so a host that already includes a port
            ' yields an invalid URI, which is caught below.
            mUriEcopaynetDestino = New Uri(String.Format("http://{0}:{1}/{2}", hostAddress, PORT, URL_SUFIJO))
        Catch ex As Exception
            mUriEcopaynetDestino = Nothing
        End Try

    End Sub
    Public Overrides Function StreamConvert(objEnvio As System.Drawing.Image) As System.IO.MemoryStream


        Dim stResultado As New MemoryStream
        objEnvio.Save(stResultado, Me.mImgFormat)

        Dim req_impresion As New EcopaynetPeticion_Impresion("ref", objEnvio)

        ' Replaces the ticket text with a fixed three-byte sequence. Every byte is below 128, so
        ' UTF-8 decoding keeps the bytes unchanged.
        req_impresion.print_ticket.ticket = System.Text.Encoding.UTF8.GetString(New Byte() {27, Asc("I"), 1})

        stResultado.Close()
        stResultado.Dispose()

        Dim settings As JsonSerializerSettings = New JsonSerializerSettings()
        ' Null members are left out, so only the request fields that were filled in are
        ' serialized.
        settings.NullValueHandling = NullValueHandling.Ignore
        settings.MissingMemberHandling = MissingMemberHandling.Ignore

        Dim textoJsonAEnviar As String = JsonConvert.SerializeObject(req_impresion, settings)

        Return New MemoryStream(System.Text.Encoding.UTF8.GetBytes(textoJsonAEnviar))

    End Function

    Public Overrides Function StreamSend(st As System.IO.MemoryStream, DescripcionEnvio As String) As String
        If mUriEcopaynetDestino Is Nothing Then Return "Destino incorrecto"

        Try


            Dim count As Integer = CInt(st.Length)
            Dim Request = DirectCast(HttpWebRequest.Create(mUriEcopaynetDestino), HttpWebRequest)


            Request.Method = "POST"
            Request.ContentType = "application/json"
            Request.ContentLength = count
            ' Timeout is in milliseconds, which gives the request 20 seconds.
            Request.Timeout = 1000 * TIMEOUT

            Dim oReqStream As Stream = Request.GetRequestStream()
            oReqStream.Write(st.ToArray, 0, count)
            oReqStream.Close()

            Dim ResponsefromServer As HttpWebResponse = DirectCast(Request.GetResponse(), HttpWebResponse)
            Dim reqstream As StreamReader = New StreamReader(ResponsefromServer.GetResponseStream())

            Dim json As String = reqstream.ReadToEnd().ToString
            reqstream.Close()
            ResponsefromServer.Close()

            Dim settings As JsonSerializerSettings = New JsonSerializerSettings()

            settings.NullValueHandling = NullValueHandling.Ignore
            settings.MissingMemberHandling = MissingMemberHandling.Ignore
            Dim respuesta As Ecopaynet_Respuesta = JsonConvert.DeserializeObject(Of Ecopaynet_Respuesta)(json, settings)


            ' The null-conditional makes a missing error_code compare as Nothing, which If treats
            ' as False, so the send counts as successful. A non-empty code returns the code and
            ' message joined by a space and trimmed. A missing header throws and is returned
            ' through the Catch.
            If respuesta.header.error_code?.Length > 0 Then
                zLogPerifericos.AddFormat("Ecopaynet IMPRESIÓN Recibido: {0} {1}", respuesta.header.error_code, respuesta.header.error_message)
                Return (respuesta.header.error_code & " " & respuesta.header.error_message).Trim()
            End If

        Catch ex As Exception
            Return ex.Message
        End Try

        Return ""

    End Function

End Class
