' Prints an image through the HoneI HTTP printing service. StreamConvert embeds the image as a
' base64 PNG data URI in a JSON ticket whose root is one image node. StreamSend posts that JSON to
' the print URL and venue key reported by the printer found for IpDispositivo. Every outcome is a
' string: empty after HTTP 200, otherwise a short Spanish message or the service's code and
' message.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json
Imports Perifericos

''' <summary>
''' Esta clase implementa los mecanismos utilizados para la impresión en las impresoras que tienen microchips honei.
''' Podemos indicar los datos propios de la impresora, y nos presta un método de envio http basado en la utilidad honei.
''' </summary>
Public Class PostImpresionHoneiBitmapSender
    Inherits PostImpresionBaseSender(Of Image)
    ''' <summary>
    ''' Seconds; multiplied by 1000 because HttpWebRequest.Timeout takes milliseconds.
    ''' </summary>
    Private Const TIMEOUT As Integer = 20
    Private ReadOnly IpDispositivo As String = ""
    Private Const SOFTWARE_HOUSE_ID = "<SOFTWARE_HOUSE_ID>"

    Sub New(ipDisp As String)
        MyBase.New()

        IpDispositivo = ipDisp
    End Sub

    Public Overrides Function StreamConvert(objEnvio As Image) As MemoryStream
        Dim responseString As String
        Dim mst As New MemoryStream
        objEnvio.Save(mst, ImageFormat.Png)
        Dim imgHoneI As New HoneiPrintObject

        ' The data URI carries the image inside the JSON string; Style is left unset, so it
        ' serializes as null.
        imgHoneI.Ticket.Root.Src = "data:image/png;base64," & Convert.ToBase64String(mst.ToArray())
        responseString = JsonConvert.SerializeObject(imgHoneI)


        Return New MemoryStream(System.Text.Encoding.UTF8.GetBytes(responseString))
    End Function

    Public Overrides Function StreamSend(st As MemoryStream, DescripcionEnvio As String) As String
        Dim retorno As String

        Dim printer As HAL_PrnMatrix_AndroidImpl
        printer = HAL_SelectorPrnMatrix.dameGestorPrinter.GetImpresora("", IpDispositivo)

        ' Only a printer reporting the HoneI API destination is used; any other destination
        ' returns an error string without sending.
        Dim printInfo = printer.GetPrinterInfo(PrinterObserverInfo.DestinoImpresion.ApiImpresionHonei)
        If printInfo.DestinoTipo <> PrinterObserverInfo.DestinoImpresion.ApiImpresionHonei Then Return "Destino incorrecto"

        Dim req As HttpWebRequest
        Dim httpResponse As HttpWebResponse



        Dim urlHoneiSoftwareHouse As Uri
        ' An empty URL returns its own message, and any exception while reading or parsing the URL
        ' ends as the format message.
        Try
            If printInfo.DataKV(PrinterObserverInfo.InfoPrintKeys.PrintURL).Length = 0 Then
                Return "Impresora no encontrada incorrecto"
            End If
            urlHoneiSoftwareHouse = New UriBuilder(printInfo.DataKV(PrinterObserverInfo.InfoPrintKeys.PrintURL)).Uri
        Catch ex As Exception
            Return "Formato de destino impresora incorrecto"

        End Try


        ' ContentLength must equal the bytes written below, which come from the whole stream
        ' whatever its position.
        Dim length As Integer = CInt(st.Length)

        ' The venue key comes from the printer info; the bearer token is the fixed software-house
        ' identifier.
        Dim headers As WebHeaderCollection = New WebHeaderCollection() From {
            {"venue-api-key", printInfo.DataKV(PrinterObserverInfo.InfoPrintKeys.ApiKey)},
            {"Authorization", "Bearer " & SOFTWARE_HOUSE_ID}
        }

        req = CType(WebRequest.Create(urlHoneiSoftwareHouse), HttpWebRequest)
        req.Headers = headers
        req.Accept = "application/json"
        req.Method = "POST"
        req.ContentType = "application/json"
        req.ContentLength = length
        req.Timeout = 1000 * TIMEOUT

        Dim reqst As Stream = req.GetRequestStream()
        reqst.Write(st.ToArray(), 0, length) 'Respond image. Note that this contents will be printed out on HoneI.
        reqst.Close() 'Close the RequestStream, this must be done.

        ' Error statuses raise a WebException here. Its response, when there is one, is read below.
        Try
            httpResponse = CType(req.GetResponse(), HttpWebResponse)
        Catch ex As WebException
            httpResponse = TryCast(ex.Response, HttpWebResponse)
            ' With no response at all, such as a timeout or a failed connection, the exception
            ' message is returned.
            If httpResponse Is Nothing Then Return ex.Message
        End Try

        Dim jsonResponse As String
        Dim codigoRespuesta As HttpStatusCode
        Using httpResponse
            codigoRespuesta = httpResponse.StatusCode
            Using srRes As StreamReader = New StreamReader(httpResponse.GetResponseStream())
                jsonResponse = srRes.ReadToEnd()
            End Using
        End Using

        ' Any status other than 200 is read as a PrintPesponse JSON body; code 401 with message
        ' 'Unauthorized' gives '401 Unauthorized'.
        If codigoRespuesta <> HttpStatusCode.OK Then
            Dim response = JsonConvert.DeserializeObject(Of PrintPesponse)(jsonResponse)
            retorno = response.code.ToString & " " & response.message
        Else
            retorno = ""
        End If

        Return retorno
    End Function
    ''' <summary>
    ''' Shape sent: ticket, then root, then an image node with type, src and style.
    ''' </summary>
    <Serializable>
    Public Class HoneiPrintObject
        <JsonProperty("ticket")>
        Public Property Ticket As New Ticket
    End Class
    <Serializable>
    Public Class Ticket
        <JsonProperty("root")>
        Public Property Root As New Child
    End Class
    <Serializable>
    Public Class Child
        <JsonProperty("type")>
        Public Property Type As String = "image"
        <JsonProperty("src")>
        Public Property Src As String
        <JsonProperty("style")>
        Public Property Style As StyleImg
    End Class
    ''' <summary>
    ''' Error body from the service; Newtonsoft matches its code and message keys to these
    ''' properties regardless of case.
    ''' </summary>
    Public Class PrintPesponse
        Public Property code() As Integer
        Public Property message() As String
    End Class

    ''' <summary>
    ''' Defaults to full width and centred, but StreamConvert never creates a style.
    ''' </summary>
    <Serializable>
    Public Class StyleImg
        <JsonProperty("width")>
        Public Property Width As String = "100%"
        <JsonProperty("align")>
        Public Property Align As String = "center"
    End Class
End Class
