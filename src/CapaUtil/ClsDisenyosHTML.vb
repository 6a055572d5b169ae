' Keeps an HTML design in a .DIS file on the remote file system and renders it by replacing
' embedded field markers with formatted data. A marker is "{[(", the field key, "<!-- ", a Base64
' GZip JSON of the element settings, " //-->" and ")]}". ObtenerCampoAsociado writes a marker, and
' Renderizar finds, decodes and formats it. The constructor builds the file path from the mask and
' number and loads the text at once. GuardarDisenyo writes the file and then refreshes the cached
' text.
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports CapaUtil.zModImpresionDeclaracions.Formateador

Public Class ClsDisenyosHtml

    Private _rutaDisenyo As String
    Private _rutaCDS As String
    Private _filtroAplicacion As String
    Private _mascaraDisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo

    ''' <summary>
    ''' These are the marker delimiters. Base64 has no spaces, "-", "&lt;", ")" or "}", so the
    ''' encoded payload can never contain the closing strings.
    ''' </summary>
    Private _cadenaAperturaCampoAsociado As String = "{[("
    Private _cadenaCierreCampoAsociado As String = ")]}"
    Private _cadenaAperturaComentarioHtml As String = "<!-- "
    Private _cadenaCierreComentarioHtml As String = " //-->"

    Private _disenyoHTML As String = ""

    Public ReadOnly Property RutaDisenyo() As String
        Get
            Return _rutaDisenyo
        End Get
    End Property

    Public ReadOnly Property RutaCDS() As String
        Get
            Return _rutaCDS
        End Get
    End Property

    Public ReadOnly Property FiltroAplicacion() As String
        Get
            Return _filtroAplicacion
        End Get
    End Property

    Public ReadOnly Property MascaraDisenyo() As zModImpresionDeclaracions.enumMascaraNombreDisenyo
        Get
            Return _mascaraDisenyo
        End Get
    End Property

    Public ReadOnly Property DisenyoHTML() As String
        Get
            Return _disenyoHTML
        End Get
    End Property

    Public Sub New(ByVal mascaraDisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo, ByVal numeroDisenyo As Integer, ByVal filtroAplicacion As String)
        _mascaraDisenyo = mascaraDisenyo
        _rutaCDS = zModImpresionDeclaracions.RutaFicheroCDS(mascaraDisenyo)
        ' The number is padded to three digits: folder D, mask text ABC and number 7 give
        ' "D\ABC007.DIS", while 1234 stays "1234".
        _rutaDisenyo = String.Format("{0}\{1}{2:000}.DIS", zClsAplicacion.Rutas.Disenyos, zModImpresionDeclaracions.StrMascaraNombreDisenyo(mascaraDisenyo), numeroDisenyo)
        _filtroAplicacion = filtroAplicacion

        LeerDisenyo()
    End Sub

    Protected Overridable Function LeerDisenyo() As Boolean
        ' The text is cleared first, so a missing file leaves an empty design and the call returns
        ' False.
        _disenyoHTML = ""

        If zClsAplicacion.RemoteFileSystem().FileExists(_rutaDisenyo) Then
            _disenyoHTML = zClsAplicacion.RemoteFileSystem().ReadAllText(_rutaDisenyo)

            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The cache is updated only after the write returns. A failing write throws and keeps the old
    ''' text, and success always returns True.
    ''' </summary>
    Public Overridable Function GuardarDisenyo(ByVal contenido As String) As Boolean
        zClsAplicacion.RemoteFileSystem().WriteAllText(_rutaDisenyo, contenido, False)
        _disenyoHTML = contenido

        Return True
    End Function

    ''' <summary>
    ''' The loop repeats until no "{[(" remains. Each pass cuts out one marker and puts in its
    ''' formatted value, or "" when the lookup fails.
    ''' </summary>
    Public Overridable Function Renderizar(ByVal disenyo As String, ByVal datosDisenyo As DataSet) As String
        Dim html As String = disenyo
        Dim posicionAperturaCampoAsociado As Integer
        Dim posicionCierreCampoAsociado As Integer
        Dim posicionAperturaComentarioHTML As Integer
        Dim posicionCierreComentarioHTML As Integer
        Dim longitudCodigoHTML As Integer
        Dim longitudComentarioAsociado As Integer
        Dim codigoHTML As String
        Dim comentarioAsociado As String
        Dim ePanel As zIImpresionElementos
        Dim strFormateado As String
        Dim keyTablaAsociada As String

        'Buscamos los campos asociados a fin de reemplazarlos por su valor.  
        _obtenerPosicionesSiguienteCampoAsociado(html, posicionAperturaCampoAsociado, posicionCierreCampoAsociado, posicionAperturaComentarioHTML, posicionCierreComentarioHTML)
        While posicionAperturaCampoAsociado <> -1
            'Obtenemos el código HTML que renderiza el contenido del campo asociado.  
            longitudCodigoHTML = (posicionCierreCampoAsociado + _cadenaCierreCampoAsociado.Length) - posicionAperturaCampoAsociado
            ' Mid is 1-based, hence the +1. An opening at 10 and ")]}" at 50 give length 50+3-10 =
            ' 43, which covers characters 10 to 52.
            codigoHTML = Mid(html, posicionAperturaCampoAsociado + 1, longitudCodigoHTML)

            'Obtenemos el código HTML que contiene la información sobre el campo asociado.  
            longitudComentarioAsociado = (posicionCierreComentarioHTML + _cadenaCierreComentarioHtml.Length) - posicionAperturaComentarioHTML
            comentarioAsociado = Mid(html, posicionAperturaComentarioHTML + 1, longitudComentarioAsociado)
            ' Removing the comment delimiters and trimming leaves only the Base64 payload.
            comentarioAsociado = comentarioAsociado.Replace(_cadenaAperturaComentarioHtml, "")
            comentarioAsociado = comentarioAsociado.Replace(_cadenaCierreComentarioHtml, "")
            comentarioAsociado = comentarioAsociado.Trim()

            strFormateado = ""

            Try
                ePanel = _deserializarElementoDisenyo(comentarioAsociado)

                keyTablaAsociada = ePanel.zKeyTablaAsociada

                ' The value comes from the first row of the table named by the element. A missing
                ' table, an empty table or a bad payload all end in the empty Catch.
                strFormateado = FormateaCampo(datosDisenyo.Tables(keyTablaAsociada).Select()(0), ePanel)
            Catch ex As Exception
            End Try

            'Asignamos el valor formateado al campo asociado.
            html = html.Replace(codigoHTML, strFormateado)

            'Obtenemos la posición del siguiente campo asociado.
            _obtenerPosicionesSiguienteCampoAsociado(html, posicionAperturaCampoAsociado, posicionCierreCampoAsociado, posicionAperturaComentarioHTML, posicionCierreComentarioHTML)
        End While

        Return html
    End Function

    ''' <summary>
    ''' Each search starts at the previous hit, so the positions come in marker order. Math.Max
    ''' turns a -1 into a search from 0 instead of an invalid start index. Only the opening position
    ''' is tested by the loop.
    ''' </summary>
    Private Sub _obtenerPosicionesSiguienteCampoAsociado(ByVal disenyo As String, ByRef posicionAperturaCampoAsociado As Integer, ByRef posicionCierreCampoAsociado As Integer, ByRef posicionAperturaComentarioHTML As Integer, ByRef posicionCierreComentarioHTML As Integer)
        posicionAperturaCampoAsociado = disenyo.IndexOf(_cadenaAperturaCampoAsociado)
        posicionAperturaComentarioHTML = disenyo.IndexOf(_cadenaAperturaComentarioHtml, Math.Max(posicionAperturaCampoAsociado, 0))
        posicionCierreComentarioHTML = disenyo.IndexOf(_cadenaCierreComentarioHtml, Math.Max(posicionAperturaComentarioHTML, 0))
        posicionCierreCampoAsociado = disenyo.IndexOf(_cadenaCierreCampoAsociado, Math.Max(posicionCierreComentarioHTML, 0))
    End Sub

    ''' <summary>
    ''' The payload written here is what _deserializarElementoDisenyo reads back during Renderizar.
    ''' </summary>
    Public Function ObtenerCampoAsociado(ByVal Panel As zIImpresionElementos) As String
        Dim disenyoSerializado As String = _serializarElementoDisenyo(Panel)

        Return String.Format("{0}{1}{2}{3}{4}{5}", _cadenaAperturaCampoAsociado, Panel.zKeyCampoAsociado, _cadenaAperturaComentarioHtml, disenyoSerializado, _cadenaCierreComentarioHtml, _cadenaCierreCampoAsociado)
    End Function

    Private Function _stripEmptyTags(ByVal html As String) As String
        ' The pattern matches an element with optional attributes and only whitespace inside,
        ' closed by the same tag name through \1.
        Dim regexExpression As Regex = New Regex("<(\w+)\b(?:\s+[\w\-.:]+(?:\s*=\s*(?:""[^""]*""|'[^']*'|[\w\-.:]+))?)*\s*/?>\s*</\1\s*>")

        ' The replacement is looped because removing a child can empty its parent.
        ' "<div><span></span></div>" loses the span on the first pass and the div on the second.
        While regexExpression.IsMatch(html)
            html = regexExpression.Replace(html, "")
        End While

        Return html
    End Function

    Private Function _serializarElementoDisenyo(ByVal Panel As zIImpresionElementos) As String
        ' The JSON is zipped and then Base64-encoded so it fits inside an HTML comment.
        Dim jsonPanel As String = JsonConvert.SerializeObject(New zClsImpesionElementosXML(Panel))
        Return Convert.ToBase64String(_zipString(jsonPanel))
    End Function

    Private Function _deserializarElementoDisenyo(ByVal disenyoSerializado As String) As zIImpresionElementos
        ' Invalid Base64 or GZip data throws here, and Renderizar catches it.
        Dim jsonPanel As zClsImpesionElementosXML = JsonConvert.DeserializeObject(Of zClsImpesionElementosXML)(_unzipBytes(Convert.FromBase64String(disenyoSerializado)))
        Dim Paneles As zIImpresionElementos = New ElementoDisenyo

        jsonPanel.XMLAElementoDisenyo(Paneles)

        Return Paneles
    End Function

    Private Function _zipString(ByVal str As String) As Byte()
        Using inputStream As MemoryStream = New MemoryStream(Encoding.UTF8.GetBytes(str))
            Using outputStream = New MemoryStream
                ' The GZip stream must be disposed before ToArray so its final block and trailer
                ' reach outputStream. ToArray still works on the closed MemoryStream.
                Using sw As GZipStream = New GZipStream(outputStream, CompressionMode.Compress)
                    _copyFromStreamToStream(inputStream, sw)
                End Using

                Return outputStream.ToArray()
            End Using
        End Using
    End Function

    Private Function _unzipBytes(ByVal bytes As Byte()) As String
        Using inputStream As MemoryStream = New MemoryStream(bytes)
            Using outputStream = New MemoryStream
                Using sr As GZipStream = New GZipStream(inputStream, CompressionMode.Decompress)
                    _copyFromStreamToStream(sr, outputStream)
                End Using

                ' UTF-8 matches the encoding used in _zipString.
                Return Encoding.UTF8.GetString(outputStream.ToArray())
            End Using
        End Using
    End Function

    Private Sub _copyFromStreamToStream(ByVal src As Stream, ByVal dest As Stream)
        ' Data is copied in 4096-byte chunks until Read returns 0, which marks the end of the
        ' source.
        Dim buffer As Byte() = New Byte(4096 - 1) {}
        Dim len As Integer = src.Read(buffer, 0, buffer.Length)

        While len <> 0
            dest.Write(buffer, 0, len)

            len = src.Read(buffer, 0, buffer.Length)
        End While
    End Sub
End Class
