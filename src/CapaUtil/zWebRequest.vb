' Sends commands as form-encoded POST requests to the base URI plus the command id and parses the
' reply as a JSON object. The typed accessors then read values from that object. Parameters are
' passed as alternating name and value strings. Respuesta is reset at the start of each call, and
' the accessors return defaults for missing or unconvertible properties. EjecutarComando returns
' "" on success or an exception message. The optional TLS 1.2 switch changes the process-wide
' ServicePointManager setting.
Option Explicit On

Imports Newtonsoft.Json
Imports Newtonsoft.Json.JsonConvert
Imports Newtonsoft.Json.Linq

Imports System.Net
Imports System.Text

Imports System.IO


''' <summary>
''' Encapsula el canal de peticiones Web que siguen el protocolo Web-Petition
''' </summary>
Public Class zWebRequest

    Private sBaseURI As String
    ''' <summary>
    ''' JSON object from the last successful call. It is empty after a failed call.
    ''' </summary>
    Private Respuesta As JObject
    Private mForzarTls1_2 As Boolean

    Sub New(sBaseURI As String, Optional forzarTls1_2 As Boolean = False)
        ' The trailing slash is removed here and the leading slash of the command id later, so
        ' joining with "/" gives exactly one separator: "X/" with "/cmd" becomes "X/cmd".
        Me.sBaseURI = QuitaBarraFinal(sBaseURI)
        Me.Respuesta = New JObject

        Me.mForzarTls1_2 = forzarTls1_2
    End Sub

    ''' <summary>
    ''' A missing property makes .Value throw, and that exception is turned into "".
    ''' </summary>
    Public Function RespuestaString(NombreParametro As String) As String
        Try
            Return Respuesta.Property(NombreParametro).Value.ToString
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' The value is converted to DateTime and passed through FechaLocalSegura for clamping and
    ''' conversion to local time. When the value fails, a default of Nothing (DateTime.MinValue)
    ''' falls back to FechaMinima.
    ''' </summary>
    Public Function RespuestaDatetimeLocal(NombreParametro As String, Optional ValorDefecto As DateTime = Nothing) As DateTime
        Try
            Return zSQL.FechaLocalSegura(CType(Respuesta.Property(NombreParametro).Value, DateTime))
        Catch ex As Exception
            If ValorDefecto = Nothing Then
                Return zSQL.FechaMinima()
            Else
                Return ValorDefecto
            End If
        End Try
    End Function

    ''' <summary>
    ''' Nothing in a Boolean function returns False, so a missing property reads as False.
    ''' </summary>
    Public Function RespuestaBoolean(NombreParametro As String) As Boolean
        Try
            Return CType(Respuesta.Property(NombreParametro).Value, Boolean)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function EjecutarComando(sID_Comando As String, ParamArray Parametros() As String) As String
        Dim TlsZ As Boolean

        Dim Par As Boolean

        Respuesta = New JObject

        ' TlsZ records whether the protocol was actually switched. The failure paths below restore
        ' SystemDefault only in that case.
        If mForzarTls1_2 Then
            TlsZ = SecurityProtocolTo_TLS1_2()
        End If

        Dim uriDeComando As Uri = New Uri(String.Format("{0}/{1}", sBaseURI, QuitaBarraInicial(sID_Comando)))
        Dim sPost As New StringBuilder

        Dim aH As String = ""
        ' Even positions are names and odd positions are values. ("a","1","b","2") gives
        ' "a=1&b=2". Only the values are URL-escaped, and a trailing name without a value is
        ' dropped.
        For Each aP As String In Parametros
            If (Par) Then
                If sPost.Length = 0 Then
                    sPost.Append(String.Format("{0}={1}", aH, BdpURL_Encode(aP)))
                Else
                    sPost.Append(String.Format("&{0}={1}", aH, BdpURL_Encode(aP)))
                End If
            Else
                aH = aP
            End If
            Par = Not (Par)
        Next

        Dim Peticion As HttpWebRequest = DirectCast(WebRequest.Create(uriDeComando), HttpWebRequest)
        Peticion.Method = "POST"
        Peticion.ContentType = "application/x-www-form-urlencoded"

        ' ContentLength must be the UTF-8 byte count, which differs from the character count for
        ' non-ASCII text.
        Dim content As Byte() = Encoding.UTF8.GetBytes(sPost.ToString())
        Peticion.ContentLength = content.Length

        Dim Salida As Stream = Nothing
        Try
            Salida = Peticion.GetRequestStream()
            Salida.Write(content, 0, content.Length)
        Catch ex2 As Exception
            If TlsZ Then
                SecurityProtocolTo_Default()
            End If
            Return ex2.Message
        Finally
            If Salida IsNot Nothing Then
                Salida.Close()
            End If
        End Try

        Dim RespuestaHttp As HttpWebResponse = Nothing
        Try
            RespuestaHttp = DirectCast(Peticion.GetResponse(), HttpWebResponse)
            Dim sourceStream As StreamReader = New StreamReader(RespuestaHttp.GetResponseStream())
            Dim sR As String = sourceStream.ReadToEnd()

            ' JObject.Parse throws when the body is not a JSON object. The message is then
            ' returned and Respuesta stays the empty object set at the start.
            Me.Respuesta = JObject.Parse(sR)
        Catch Ex3 As Exception
            ' An HTTP error status arrives as a WebException that carries a response, and that
            ' response is closed here.
            If TypeOf Ex3 Is WebException AndAlso DirectCast(Ex3, WebException).Response IsNot Nothing Then
                DirectCast(Ex3, WebException).Response.Close()
            End If
            If TlsZ Then
                SecurityProtocolTo_Default()
            End If
            Return Ex3.Message
        Finally
            If RespuestaHttp IsNot Nothing Then
                RespuestaHttp.Close()
            End If
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Json.NET writes the UTC date as a quoted ISO 8601 string, and the quotes are stripped.
    ''' </summary>
    Public Function SerializaFechaUTC(FechaIn As DateTime) As String
        Try
            Return JsonConvert.SerializeObject(FechaIn.ToUniversalTime).Replace("""", "")
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Function QuitaBarraFinal(sURL As String) As String
        sURL = sURL.Trim
        If sURL.EndsWith("/") Then
            Return sURL.Substring(0, sURL.Length - 1)
        Else
            Return sURL
        End If
    End Function

    Private Function QuitaBarraInicial(sURL As String) As String
        sURL = sURL.Trim
        If sURL.StartsWith("/") Then
            Return sURL.Substring(1)
        Else
            Return sURL
        End If
    End Function

    Private Function BdpURL_Encode(sIn As String) As String
        Return System.Uri.EscapeDataString(sIn)
    End Function

    ''' <summary>
    ''' Form encoding writes spaces as "+", which UnescapeDataString does not translate, so they are
    ''' replaced first.
    ''' </summary>
    Private Function BdpURL_Decode(sIn As String) As String
        sIn = sIn.Replace("+", " ")
        Return System.Uri.UnescapeDataString(sIn)
    End Function

    ''' <summary>
    ''' Wrapping the text in "&amp;" lets the first and last keys match the same way. For
    ''' "a=1&amp;b=2" with key "b": "&amp;b=" is found at 4, the value starts at 4 + 2 + 1 = 7, ends
    ''' at 8, and "2" is returned. The key match ignores case.
    ''' </summary>
    Private Function BDPGetUrlEncodedKey(urlEncoded As String, key As String) As String
        urlEncoded = "&" & urlEncoded & "&"
        Dim nStartC As Integer = urlEncoded.IndexOf("&" & key & "=", StringComparison.OrdinalIgnoreCase)
        If nStartC < 0 Then Return ""

        Dim startValue As Integer = nStartC + 2 + key.Length
        Dim endValue As Integer = urlEncoded.IndexOf("&", startValue)
        If endValue < 0 Then Return ""

        Return BdpURL_Decode(urlEncoded.Substring(startValue, (endValue - startValue)))
    End Function

    ''' <summary>
    ''' Returns True only when the assignment succeeded.
    ''' </summary>
    Private Function SecurityProtocolTo_TLS1_2() As Boolean
        Try
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Return True
        Catch ex As Exception
        End Try
        Return False
    End Function

    Private Sub SecurityProtocolTo_Default()
        Try
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.SystemDefault
        Catch ex As Exception
        End Try
    End Sub

End Class
