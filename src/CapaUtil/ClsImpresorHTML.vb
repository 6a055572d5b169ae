' Renders each printable element as an absolutely positioned HTML tag into an in-memory stream,
' then mails the result as both the message body and an HTML attachment. ImprimirDocumento first
' obtains the mail message from the printer configuration and stops with a translated error if
' none is produced. Otherwise it opens the HTML document and repeats ImprimirPagina until
' HayMasPaginas is false. ImprimirElemento appends to the shared writer sw, so it only has a
' target between that opening and DespueDeGenerarDocumento, which closes the markup and sends the
' mail.
Imports System.IO
Imports System.Net
Imports System.Net.Mail

Public Class ClsImpresorHTML : Inherits ClsImpresorBase
    Private ms As MemoryStream
    Private sw As StreamWriter
    Private mConfigImpresora As zClsImpresion.ConfiguracionImpresora
    ''' <summary>
    ''' Created for each document and disposed after sending, whether or not the send succeeds.
    ''' </summary>
    Private mMailMsg As MailMessage


    Public Sub New(param As zClsImpresion.ConfiguracionImpresora)
        MyBase.New()
        Me.mEsPapelContinuo = True
        mConfigImpresora = param
    End Sub
    Public Overrides Sub ImprimirDocumento()
        Try
            mMailMsg = mConfigImpresora.GeneraMailParaEnvioHTML()
            If mMailMsg Is Nothing Then
                mCadenaError = Traducs.Traducs.Traduc(20368)
                Return
            End If
        Catch ex As Exception
            mCadenaError = Traducs.Traducs.Traduc(20368)
            Return
        End Try
        ' A second print with the same instance releases the previous writer and stream before
        ' starting a fresh document.
        If ms IsNot Nothing Then
            sw.Dispose()
            ms.Dispose()
        End If
        ms = New MemoryStream()
        sw = New StreamWriter(ms)
        sw.Write("<html><head><meta charset='utf-8'></head><body>")
        Do
            ImprimirPagina()
        Loop While HayMasPaginas
        DespueDeGenerarDocumento()
    End Sub

    Public Overrides Sub ImprimirElemento(Elemento As zIImpresionElementos)
        ' Inline CSS for the element, built from its box in pixels; each key is added only once,
        ' since Dictionary.Add throws on a duplicate key.
        Dim propiedades As New Dictionary(Of String, String)
        propiedades.Add("position", "absolute")
        propiedades.Add("display", "inline-block")
        propiedades.Add("top", String.Format("{0}px", Elemento.zBordes.Y))
        propiedades.Add("left", String.Format("{0}px", Elemento.zBordes.X))
        propiedades.Add("width", String.Format("{0}px", Elemento.zBordes.Width))
        propiedades.Add("height", String.Format("{0}px", Elemento.zBordes.Height))
        propiedades.Add("max-width", String.Format("{0}px", Elemento.zBordes.Width))
        propiedades.Add("max-height", String.Format("{0}px", Elemento.zBordes.Height))
        propiedades.Add("overflow", "hidden")

        With propiedades
            If Elemento.zPenBorde IsNot Nothing AndAlso Elemento.zPenBorde.Width > 0 Then
                ' Only a positive pen width produces a border; a width of 2 gives "2px solid "
                ' followed by the HTML form of the pen colour.
                .Add("border", String.Format("{0}px solid {1}", Elemento.zPenBorde.Width, Drawing.ColorTranslator.ToHtml(Elemento.zPenBorde.Color)))
            End If
            .Add("background-color", String.Format("{0}", Drawing.ColorTranslator.ToHtml(Elemento.zColorFondo)))


            If Elemento.zFuente IsNot Nothing Then
                .Add("font-family", Elemento.zFuente.FontFamily.Name)
                ' The point size is written with a dot because the current culture may format
                ' decimals with a comma, so 10,5 becomes 10.5pt.
                .Add("font-size", String.Format("{0}pt", Elemento.zFuente.SizeInPoints.ToString.Replace(",", ".")))
                .Add("color", String.Format("{0}", Drawing.ColorTranslator.ToHtml(Elemento.zColorFuente)))
                If Elemento.zFuente.Bold Then .Add("font-weight", "bold")
                If Elemento.zFuente.Italic Then .Add("font-style", "italic")
                Dim texdec As New List(Of String)
                If Elemento.zFuente.Strikeout Then texdec.Add("line-through")
                If Elemento.zFuente.Underline Then texdec.Add("underline")
                If texdec.Count > 0 Then .Add("text-decoration", String.Format("{0};", String.Join(" ", texdec.ToArray)))
            End If
        End With
        Dim cadEstc As String = ""
        For Each entr In propiedades
            cadEstc &= String.Format("{0}:{1};", entr.Key, entr.Value)
        Next
        Select Case Elemento.zTipoDeControl
            Case TipoElemento.IMAGEN
                If Elemento.zNombreFicheroImagen <> "" Then
                    Dim cadBaseImg As String = ""
                    ' A null from the loader ends the method without writing anything for this
                    ' element.
                    Using bmpImagen As Drawing.Bitmap = zClsGraf.bCargarImagenBmp(Elemento.zNombreFicheroImagen)
                        If bmpImagen Is Nothing Then Exit Sub
                        ' The image is resized to the element's box and embedded as base64 PNG
                        ' data, so the mail needs no separate image files.
                        Using bmp As New Drawing.Bitmap(bmpImagen, Elemento.zBordes.Size)
                            Dim d As New MemoryStream
                            bmp.Save(d, System.Drawing.Imaging.ImageFormat.Png)
                            cadBaseImg = Convert.ToBase64String(d.ToArray)
                        End Using
                    End Using
                    sw.Write("{0}{1}<img style='{2}' src='data:image/png;base64, {3}' />", vbNewLine, vbTab, cadEstc, cadBaseImg)
                End If
            ' Guide lines and barcodes produce no HTML output.
            Case TipoElemento.LINEA_GUIA, TipoElemento.CODIGO_BARRAS
            Case TipoElemento.TEXTO, TipoElemento.RECTANGULO, TipoElemento.LINEA
                ' Empty text becomes a non-breaking space so the div still has content; any other
                ' text is HTML-encoded.
                Dim textoHtml As String = If(Elemento.zTexto = "", "&nbsp;", WebUtility.HtmlEncode(Elemento.zTexto))
                sw.Write(String.Format("{0}{1}<div style='{2}'>{3}</div>", vbNewLine, vbTab, WebUtility.HtmlEncode(cadEstc), textoHtml))
        End Select

    End Sub
    Public Sub DespueDeGenerarDocumento()
        Try
            ' Flushing before rewinding ensures the stream holds every written character before it
            ' is read back.
            sw.Write("</body></html>")
            sw.Flush()
            ms.Position = 0
            Dim mcontent As String = ""

            Using r As New StreamReader(ms)
                While Not r.EndOfStream
                    sw.Flush()
                    mcontent &= r.ReadToEnd
                End While
                ' Reading left the position at the end, so it is rewound again for the attachment
                ' to read the full HTML.
                ms.Position = 0
                mMailMsg.Attachments.Add(New Attachment(ms, "HojaReserva.html"))
                mMailMsg.Body = String.Format("<div style='position:relative;'>{0}</div>", mcontent)
                ' Sending stays inside the Using block because disposing the reader also closes
                ' ms, which the attachment still reads from.
                mConfigImpresora.MailPDFCliente.Send(mMailMsg)
            End Using
        Catch ex As SmtpFailedRecipientException
            mCadenaError = String.Format(Traducs.Traducs.Traduc(20369), ex.Message)
        Catch ex As Exception
            mCadenaError = String.Format(Traducs.Traducs.Traduc(20370), ex.Message)
        Finally
            If mMailMsg IsNot Nothing Then mMailMsg.Dispose()
        End Try

    End Sub
End Class
