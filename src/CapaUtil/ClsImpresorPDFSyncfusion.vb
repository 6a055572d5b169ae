' Lays out printable elements on the pages of a PDF document and saves it under the digital
' documents folder, optionally passing it to a post-print sender. ImprimirDocumento holds a lock
' shared by every instance and sizes pages from the paper size when the paper is continuous. It
' then adds one page per pass until HayMasPaginas is false, scaling each page's graphics by
' Escalado before ImprimirPagina. ImprimirElemento draws on mPaginaActualPdf, the page added last.
' The document is then signed if signing data was given and handed to DespueDeGenerarDocumento,
' which subclasses override to deliver it elsewhere instead of writing the file.
Imports CapaRecursos
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.IO
Imports System.Windows.Forms
Imports AbcnetDualLib
Imports LantaZa


Imports Syncfusion.Pdf
Imports Syncfusion.Pdf.Graphics
Imports Syncfusion.Pdf.Security

Public Class ClsImpresorPDFSyncfusion : Inherits ClsImpresorBase
    Protected mNombreFicheroDestino As String
    Private mPaginaActualPdf As PdfPage
    ''' <summary>
    ''' Starts true; the loop in ImprimirDocumento always produces at least one page and keeps
    ''' adding pages while this stays true.
    ''' </summary>
    Private mHayMasPaginas As Boolean = True
    Private mSizePapel As Size
    ''' <summary>
    ''' Drawing scale: element coordinates are multiplied by 0.71 on the page, so a box 100 units
    ''' wide occupies 71 page units.
    ''' </summary>
    Const Escalado As Single = 0.71!
    Private mInfoFirma As ClsFirmaDigitalInfo
    Private ReadOnly mPostImpresionDoc As PostImpresionPDFMailsender

    ' Indica si el generador ya esta trabajando y hay que esperar
    Private Shared ObjetoBloqueo As New Object

    '''' <summary>
    '''' Este constructor se usa para todo el rato que se necesite Imprimir. 
    '''' Puede imprimir el documento infinitas veces seguidas
    '''' </summary>
    Public Sub New(NombreFicheroDestino As String, AnchuraPapel As Integer, AlturaPapel As Integer, PostImpresionDoc As PostImpresionPDFMailsender, InfoFirma As ClsFirmaDigitalInfo)
        MyBase.New()
        mNombreFicheroDestino = NombreFicheroDestino
        ' A height of zero marks continuous paper, whose final height is set later through
        ' EstablecerAlturaDocumento.
        mEsPapelContinuo = (AlturaPapel = 0)
        mSizePapel = New Size(AnchuraPapel, AlturaPapel)
        mInfoFirma = InfoFirma
        mPostImpresionDoc = PostImpresionDoc
    End Sub

    Public Overrides Property HayMasPaginas() As Boolean
        Get
            Return Me.mHayMasPaginas
        End Get
        Set(ByVal value As Boolean)
            Me.mHayMasPaginas = value
        End Set
    End Property

    Public Overridable Sub DespueDeGenerarDocumento(DocumentoPdfGenerado As PdfDocument)
        Try
            ' Crea documento PDF
            Dim FileDocumentoPDF As FileStream
            ' The target path combines the application's digital documents folder with the name
            ' given to the constructor; an existing file is deleted first because OpenOrCreate
            ' alone would leave bytes from a longer older file after the new content.
            Dim FileInfoDocumento As New FileInfo(Path.Combine(zClsAplicacion.Rutas.DocumentosDigitales, Me.mNombreFicheroDestino))

            If FileInfoDocumento.Exists Then FileInfoDocumento.Delete()
            FileDocumentoPDF = New FileStream(FileInfoDocumento.FullName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            Try
                DocumentoPdfGenerado.Save(FileDocumentoPDF)
            Finally
                FileDocumentoPDF.Close()
            End Try

            ' The sender is optional; the document is still open here, since it is closed only in
            ' the Finally block.
            If mPostImpresionDoc IsNot Nothing Then
                mPostImpresionDoc.Enviar(DocumentoPdfGenerado, mNombreFicheroDestino)
            End If
        Catch ex As Exception
            Me.mCadenaError = ex.Message
        Finally
            ' Closing in Finally releases the document even when saving or sending fails; the
            ' error text stays in mCadenaError.
            DocumentoPdfGenerado.Close(True)
        End Try
    End Sub

    Public Overrides Sub ImprimirDocumento()
        SyncLock ObjetoBloqueo
            ' Crea un documento PDF
            Dim DocumentoPdfGenerado As PdfDocument = New PdfDocument()

            ' Page size is set only for continuous paper: a width of 210 and height of 297 give
            ' 149.1 by 210.87, which is taller than wide, so portrait. Fixed-size paper keeps the
            ' default page settings.
            If mEsPapelContinuo Then
                Dim FactorEscalado As SizeF = New SizeF(mSizePapel.Width * Escalado, mSizePapel.Height * Escalado)
                ' El escalado "FactorEscalado" reduce los milimetros a puntos y permite optimizar 
                ' las imagenes para que no ocupen mas espacio.

                If FactorEscalado.Width > FactorEscalado.Height Then
                    DocumentoPdfGenerado.PageSettings.Orientation = PdfPageOrientation.Landscape
                Else
                    DocumentoPdfGenerado.PageSettings.Orientation = PdfPageOrientation.Portrait
                End If
                DocumentoPdfGenerado.PageSettings.Size = FactorEscalado
            End If
            DocumentoPdfGenerado.PageSettings.SetMargins(10, 10)

            Do
                ' Añade una pagina al documento y obtiene el "editor" para la pagina 
                mPaginaActualPdf = DocumentoPdfGenerado.Pages.Add()
                ' Each new page has its own graphics, so the scale must be applied to every page
                ' before its elements are drawn.
                mPaginaActualPdf.Graphics.ScaleTransform(Escalado, Escalado)
                Me.ImprimirPagina()
            Loop While Me.HayMasPaginas
            ' Signing must happen before DespueDeGenerarDocumento, which saves and closes the
            ' document.
            AplicarFirmaADocumento(DocumentoPdfGenerado)
            Me.DespueDeGenerarDocumento(DocumentoPdfGenerado)
        End SyncLock
    End Sub
    Public Overrides Sub ImprimirElemento(Elemento As zIImpresionElementos)
        Dim gPagina As PdfGraphics = Me.mPaginaActualPdf.Graphics
        With Elemento
            '// Caja borde
            Dim pdfBorder As New PdfRectangle(.zBordes)
            pdfBorder.Brush = New PdfSolidBrush(.zColorFondo)
            ' A border pen is only created for a positive width; dash styles other than dash, dot
            ' and solid fall back to dash.
            If .zPenBorde.Width > 0 Then
                pdfBorder.Pen = New PdfPen(.zPenBorde.Color, .zPenBorde.Width)
                Select Case .zPenBorde.DashStyle
                    Case System.Drawing.Drawing2D.DashStyle.Dash
                        pdfBorder.Pen.DashStyle = PdfDashStyle.Dash
                    Case System.Drawing.Drawing2D.DashStyle.Dot
                        pdfBorder.Pen.DashStyle = PdfDashStyle.Dot
                    Case System.Drawing.Drawing2D.DashStyle.Solid
                        pdfBorder.Pen.DashStyle = PdfDashStyle.Solid
                    Case Else
                        pdfBorder.Pen.DashStyle = PdfDashStyle.Dash
                End Select
            End If
            ' The box and its background are drawn before the content so the content is painted
            ' over them.
            pdfBorder.Draw(gPagina)

            Dim rect As New RectangleF(.zBordes.X, .zBordes.Y, .zBordes.Width, .zBordes.Height)
            ' The content area shrinks by the pen width minus one on each side: a 3-unit pen turns
            ' a 100-wide box into 96, and a 1-unit pen leaves it unchanged.
            If .zPenBorde.Width > 0 Then
                rect.Inflate(-.zPenBorde.Width + 1, -.zPenBorde.Width + 1)
            End If

            Select Case Elemento.zTipoDeControl
                Case TipoElemento.IMAGEN
                    Dim bmpImagen As Bitmap = zClsGraf.bCargarImagenBmp(.zNombreFicheroImagen)
                    ' An image that fails to load is skipped; its box has already been drawn.
                    If bmpImagen IsNot Nothing Then
                        Dim pdfImagen As New PdfBitmap(bmpImagen)
                        gPagina.DrawImage(pdfImagen, rect)
                    End If
                Case TipoElemento.TEXTO
                    ' Establece el estilo de la fuente

                    Dim style As PdfFontStyle
                    ' These flags combine only bold, italic and underline, and they are used only
                    ' for the standard fonts below.
                    If .zFuente.Bold Then
                        style = style Or PdfFontStyle.Bold
                    End If
                    If .zFuente.Italic Then
                        style = style Or PdfFontStyle.Italic
                    End If
                    If .zFuente.Underline Then
                        style = style Or PdfFontStyle.Underline
                    End If
                    ' Inicia un documento PDF
                    Dim tam As Single = .zFuente.Size
                    ' Dividing by Escalado cancels the page scale: a 10-point font becomes about
                    ' 14.08 units and is drawn at about 10 points.
                    tam = CType(tam / Escalado, Single)

                    Dim pdFont As PdfFont
                    ' Common names map to the built-in PDF standard fonts. Any other name is
                    ' loaded as a TrueType font from the source font with its own style, falling
                    ' back to Times Roman if that fails.
                    Select Case .zFuente.Name.ToUpper
                        Case "COURIER"
                            pdFont = New PdfStandardFont(PdfFontFamily.Courier, tam, style)
                        Case "ARIAL"
                            pdFont = New PdfStandardFont(PdfFontFamily.Helvetica, tam, style)
                        Case "SYMBOL"
                            pdFont = New PdfStandardFont(PdfFontFamily.ZapfDingbats, tam, style)
                        Case "Times New Roman".ToUpper, "TIMES"
                            pdFont = New PdfStandardFont(PdfFontFamily.TimesRoman, tam, style)
                        Case Else
                            Try
                                pdFont = New PdfTrueTypeFont(.zFuente, .zFuente.Style, tam, False, False)
                            Catch ex As Exception
                                pdFont = New PdfStandardFont(PdfFontFamily.TimesRoman, tam, style)
                            End Try
                    End Select

                    ' Coloca el texto
                    Dim stringFormat As New PdfStringFormat
                    stringFormat.LineAlignment = PdfVerticalAlignment.Top
                    Select Case .zAlineacionTexto
                        Case zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
                            stringFormat.Alignment = PdfTextAlignment.Right
                        Case zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO
                            stringFormat.Alignment = PdfTextAlignment.Center
                        Case Else
                            stringFormat.Alignment = PdfTextAlignment.Left
                    End Select
                    stringFormat.LineLimit = False

                    gPagina.DrawString(.zTexto, pdFont, New PdfSolidBrush(.zColorFuente), rect, stringFormat)

                Case TipoElemento.CODIGO_BARRAS

                    Dim obj As New AbcnetDualLib.AbcnetDual
                    obj.SerialNo = "<BARCODE_SERIAL_NUMBER>"
                    .zCodBarras.ActualizarControlDesdePropiedades(obj, Elemento)

                    ' The PictureBox only supplies a device context sized to the content area,
                    ' into which the barcode object renders a metafile.
                    Dim pic As New PictureBox With {.Size = rect.Size.ToSize}
                    Dim g As Graphics = pic.CreateGraphics
                    g.PageUnit = GraphicsUnit.Display

                    Dim emf As Imaging.Metafile
                    emf = obj.Barcode(g)
                    ' A positive ErrorCode draws nothing for the barcode; the metafile, graphics,
                    ' picture box and barcode object are disposed in either case.
                    If obj.ErrorCode > 0 Then
                        ' Hay error
                    Else
                        If emf IsNot Nothing Then
                            Dim pdfMetafile As New PdfMetafile(emf)
                            gPagina.DrawImage(pdfMetafile, rect)
                        End If
                    End If
                    If emf IsNot Nothing Then emf.Dispose()
                    g.Dispose()
                    pic.Dispose()
                    obj.Dispose()

                    ' Código de barras con libreria "dualsoft The Barcode Generator Wizard para .NET 2.3
                    ' En el x86 funciona bien, en el 64 bit, no aguanta mas de 3 o 4. No se porque
                    ' en otros que he probado siempre sale mal. 
                    ' http://www.dualsofttechnologies.com/

                Case Else
                    ' Opcion por defecto
            End Select

        End With
    End Sub


    Public Overrides Sub EstablecerAlturaDocumento(Altura As Integer)
        ' Only continuous paper accepts a height; fixed-size paper ignores this call.
        If mEsPapelContinuo Then
            mSizePapel.Height = Altura
        End If
    End Sub


    '' <summary>
    ' Aplica la firma digital a un documento
    '' </summary>
    Private Sub AplicarFirmaADocumento(document As PdfDocument)
        ' Without signing data the document is left unsigned; errors while setting up the
        ' signature are recorded in mCadenaError and do not stop the document from being saved.
        If mInfoFirma IsNot Nothing Then
            Try
                ' Obtener la primera pagina del documento
                Dim page As PdfPageBase = document.Pages(0)

                ' Create a new PDF Certificate instance.
                Dim certificate As New PdfCertificate(mInfoFirma.Certificado)

                ' Create a new PDF Signature instance.
                Dim signature As New PdfSignature(document, page, certificate, mInfoFirma.NombreSignatura)

                ' When there is an image, it is drawn at the page's top-left corner and the
                ' signature area is set to the image's size at the same spot; otherwise no bounds
                ' are set.
                If mInfoFirma.Imagen IsNot Nothing Then
                    Dim bmp As New PdfBitmap(mInfoFirma.Imagen)
                    ' Rectangle (float x, float y, float width, float height)
                    signature.Bounds = New RectangleF(New PointF(0, 0), bmp.PhysicalDimension)
                    page.Graphics.DrawImage(bmp, 0, 0)
                End If

                ' Apply Signature appearance properties.
                signature.ContactInfo = mInfoFirma.ContactInfo
                signature.LocationInfo = mInfoFirma.LocationInfo
                signature.Reason = mInfoFirma.RazonFirma

                ' Sign timestamp
                ' Set cryptographic standard
                ' Indica en que formato se firma
                If mInfoFirma.TimeStampInfo IsNot Nothing Then
                    ' A timestamp server switches the signature to CAdES and enables long-term
                    ' validation; without one, the library's default standard is kept.
                    signature.Settings.CryptographicStandard = CryptographicStandard.CADES
                    signature.TimeStampServer = New TimeStampServer(mInfoFirma.TimeStampInfo.Server, mInfoFirma.TimeStampInfo.User, mInfoFirma.TimeStampInfo.Password)
                    signature.EnableLtv = True
                End If
            Catch ex As Exception
                mCadenaError = "Error Firmando PDF: " & ex.Message
            End Try
        End If
    End Sub

End Class
