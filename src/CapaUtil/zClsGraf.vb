' Shared WinForms helpers for color arithmetic, image loading, image-path handling, image-file
' selection and border painting. Image paths are stored in a relative form where "@" stands for
' the application's image folder. RutaGrafico_Relativiza produces that form and
' RutaGrafico_Desrelativiza expands it, and the loaders and file dialogs call them so callers
' always deal in relative paths. The painting routines build rounded or square GraphicsPath shapes
' with the Path* builders, then fill or stroke them on the Paint event's Graphics. They dispose
' every brush, pen and path they create.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports CapaRecursos


Public Class zClsGraf

#Region "Colores"
    ''' <summary>
    ''' Each RGB channel is shifted by the same signed amount and clamped to 0..255, and alpha is
    ''' kept. For example, (200,100,10) with +80 gives (255,180,90), and with -20 gives (180,80,0).
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Dado un color, devuelve otro color clareando u oscureciendo las componentes RGB del original en la cantidad Incremento.")> _
    Public Shared Function ColorClareado(ByVal C As System.Drawing.Color, ByVal Incremento As Integer) As System.Drawing.Color
        Dim R As Integer = C.R + Incremento
        Dim G As Integer = C.G + Incremento
        Dim B As Integer = C.B + Incremento
        If R > 255 Then R = 255
        If G > 255 Then G = 255
        If B > 255 Then B = 255
        If R < 0 Then R = 0
        If G < 0 Then G = 0
        If B < 0 Then B = 0
        Return System.Drawing.Color.FromArgb(C.A, R, G, B)
    End Function
    ''' <summary>
    ''' Not on a Byte flips its bits within the byte, so each channel becomes 255 minus itself (R=10
    ''' gives 245). The three-argument FromArgb makes the result fully opaque whatever the source
    ''' alpha was.
    ''' </summary>
    Public Shared Function InvertirColor(ByVal colorToConvert As System.Drawing.Color) As System.Drawing.Color
        Return Color.FromArgb(CType((Not colorToConvert.R), [Byte]), CType((Not colorToConvert.G), Byte), CType((Not colorToConvert.B), [Byte]))
    End Function
#End Region

#Region "Gráficos"
    ''' <summary>
    ''' Expands a leading "@\" before loading. Any failure returns Nothing instead of throwing: an
    ''' empty or null path, a missing file, or an unreadable image.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Devuelve un System.Drawing.Image con la imagen de un fichero cargada.")> _
    Public Shared Function bCargarImagen(ByVal RutaImagen As String) As System.Drawing.Image
        Dim img As Drawing.Image

        Try
            RutaImagen = RutaGrafico_Desrelativiza(RutaImagen)
            ' Comparing a String to Nothing with = is also true for "", so an empty path returns
            ' here as well.
            If RutaImagen = Nothing Then Return Nothing

            If My.Computer.FileSystem.FileExists(RutaImagen) Then
                img = Drawing.Image.FromFile(RutaImagen)
            Else
                Return Nothing
            End If

        Catch ex As Exception
            Return Nothing
        End Try

        Return img
    End Function
    ''' <summary>
    ''' A leading "#" means the path is relative to the shared images folder, which is read through
    ''' the remote file system into a memory stream. Any other path goes through bCargarImagen. The
    ''' caller always receives a fresh Bitmap copy, and any exception yields Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Devuelve un System.Drawing.Bitmap con la imagen de un fichero cargada.")> _
    Public Shared Function bCargarImagenBmp(ByVal RutaImagen As String) As System.Drawing.Bitmap
        Try
            If RutaImagen Is Nothing Then Return Nothing
            Dim img As Drawing.Image
            Dim ms As IO.MemoryStream = Nothing
            If RutaImagen.StartsWith("#") Then
                ' Only the leading "#" is replaced.
                Dim RutaCompletaImagen As String = zClsAplicacion.Rutas.ImagenesCompartidas & "\" & RutaImagen.Substring(1)
                ' A missing remote file returns before any stream is opened, so there is nothing
                ' to close.
                If Not zClsAplicacion.RemoteFileSystem.FileExists(RutaCompletaImagen) Then Return Nothing
                ms = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(RutaCompletaImagen)
                img = Drawing.Image.FromStream(ms)
            Else
                img = bCargarImagen(RutaImagen)
            End If

            If img Is Nothing Then Return Nothing
            ' The copy is made before the source image is disposed and the stream closed. An Image
            ' created from a stream needs that stream for its whole life, so copying first makes
            ' the returned Bitmap independent of both.
            Dim bmp As New Bitmap(img)
            img.Dispose()
            If ms IsNot Nothing Then ms.Close()
            Return bmp

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Substring(1) drops only the "@" and keeps the backslash. For example, "@\logos\a.png"
    ''' becomes Rutas.Imagenes &amp; "\logos\a.png". A path with "@" but no following backslash is
    ''' returned unchanged.
    ''' </summary>
    Public Shared Function RutaGrafico_Desrelativiza(ByVal Ruta As String) As String
        If Ruta Is Nothing Then Return Nothing
        If Ruta.StartsWith("@\") Then
            Return zClsAplicacion.Rutas.Imagenes & Ruta.Substring(1)   '"resources\imagenes"
        Else
            Return Ruta
        End If
    End Function
    ''' <summary>
    ''' This is the inverse of RutaGrafico_Desrelativiza, and the match ignores case under the
    ''' current culture. Requiring the folder plus "\" keeps a sibling folder whose name merely
    ''' starts the same way from matching. With Imagenes "C:\App\img", "c:\app\img\a.png" becomes
    ''' "@\a.png", and any path outside that folder comes back unchanged.
    ''' </summary>
    Public Shared Function RutaGrafico_Relativiza(ByVal Ruta As String) As String
        If Ruta Is Nothing Then Return Nothing

        Dim RutaImagenesAPP As String = zClsAplicacion.Rutas.Imagenes

        If Ruta.StartsWith(RutaImagenesAPP & "\", StringComparison.CurrentCultureIgnoreCase) Then
            Return "@" & Ruta.Substring(RutaImagenesAPP.Length)
        Else
            Return Ruta
        End If
    End Function

    ''' <summary>
    ''' Opens a file dialog positioned on the current image and reports the dialog result through
    ''' Respuesta. A new path is returned only on OK, when the chosen file exists and lies inside
    ''' the images folder. A file outside that folder makes it return the initial path in relative
    ''' form. Cancel or an empty or missing selection returns the initial path exactly as given.
    ''' </summary>
    Public Shared Function RutaGrafico_Buscar(ByVal RutaGraficoInicial As String, ByRef Respuesta As System.Windows.Forms.DialogResult) As String
        Dim Ruta_ArchivoSeleccionado As String = ""
        Dim Ruta_CarpetaApertura As String = ""
        Dim OpenFileDialog1 As New OpenFileDialog()

        If Not RutaGraficoInicial Is Nothing _
        AndAlso Not RutaGraficoInicial.Trim = "" Then
            ' GetName keeps only the file name, so a relative "@\..." value still preselects the
            ' right file.
            Ruta_ArchivoSeleccionado = My.Computer.FileSystem.GetName(RutaGraficoInicial)

            Ruta_CarpetaApertura = RutaGrafico_Desrelativiza(RutaGraficoInicial)
            Ruta_CarpetaApertura = My.Computer.FileSystem.GetParentPath(Ruta_CarpetaApertura)
        End If
        ' With no initial image, the dialog opens in the application's images folder.
        If Ruta_ArchivoSeleccionado = "" Then Ruta_CarpetaApertura = zClsAplicacion.Rutas.Imagenes

        OpenFileDialog1.FileName = Ruta_ArchivoSeleccionado
        OpenFileDialog1.InitialDirectory = Ruta_CarpetaApertura
        OpenFileDialog1.DefaultExt = ".bmp"
        OpenFileDialog1.Filter = Traducs.Traducs.Traduc(6416) + "(*.jpg,*.jpeg,*.bmp,*.png)|*.bmp;*.jpg;*.jpeg;*.png"
        Respuesta = OpenFileDialog1.ShowDialog()
        Dim NombreSeleccionado As String = OpenFileDialog1.FileName
        ' The chosen name is read before Dispose so it survives the dialog's teardown.
        OpenFileDialog1.Dispose()
        If Respuesta = System.Windows.Forms.DialogResult.OK Then
            Ruta_ArchivoSeleccionado = NombreSeleccionado.Trim
            If Trim(Ruta_ArchivoSeleccionado) <> "" _
            AndAlso My.Computer.FileSystem.FileExists(Ruta_ArchivoSeleccionado) Then
                Ruta_ArchivoSeleccionado = RutaGrafico_Relativiza(Ruta_ArchivoSeleccionado)

                ' Only a result that RutaGrafico_Relativiza turned into "@..." is accepted as the
                ' new image.
                If Ruta_ArchivoSeleccionado.StartsWith("@") Then
                    Return Ruta_ArchivoSeleccionado
                Else
                    ' A file outside the images folder is rejected, and the caller keeps the
                    ' previous image in relative form.
                    Return RutaGrafico_Relativiza(RutaGraficoInicial)
                End If
            End If
        End If

        Return RutaGraficoInicial
    End Function
    ''' <summary>
    ''' Always opens in the images folder with multi-select on. On OK, every chosen path is
    ''' converted to relative form, while paths outside the folder stay absolute. On cancel the list
    ''' is empty but never Nothing.
    ''' </summary>
    Public Shared Function RutaGrafico_BuscarMultiple(ByRef Respuesta As System.Windows.Forms.DialogResult) As List(Of String)
        Dim Ruta_ArchivoSeleccionado As New List(Of String)
        Dim Ruta_CarpetaApertura As String = ""
        Dim OpenFileDialog1 As New OpenFileDialog()

        Ruta_CarpetaApertura = zClsAplicacion.Rutas.Imagenes

        OpenFileDialog1.Multiselect = True
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = Ruta_CarpetaApertura
        OpenFileDialog1.DefaultExt = ".bmp"
        OpenFileDialog1.Filter = Traducs.Traducs.Traduc(6416) + "(*.jpg,*.jpeg,*.bmp,*.png)|*.bmp;*.jpg;*.jpeg;*.png"
        ' The dialog itself refuses names that do not exist, so unlike RutaGrafico_Buscar no
        ' FileExists check follows.
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True
        Respuesta = OpenFileDialog1.ShowDialog()
        Dim NombresSeleccionados As String() = OpenFileDialog1.FileNames
        OpenFileDialog1.Dispose()
        If Respuesta = System.Windows.Forms.DialogResult.OK Then
            Ruta_ArchivoSeleccionado.AddRange(NombresSeleccionados)
            For i As Integer = 0 To Ruta_ArchivoSeleccionado.Count - 1
                Ruta_ArchivoSeleccionado(i) = RutaGrafico_Relativiza(Ruta_ArchivoSeleccionado(i))
            Next
        End If

        Return Ruta_ArchivoSeleccionado
    End Function

    ''' <summary>
    ''' Fills Rect with a linear gradient from ColorIni to ColorFin in the given direction. The
    ''' brush is built on the same rectangle, so the gradient spans exactly the filled area.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Dibuja un borde en un control.")> _
        Public Shared Sub FondoDegradado(ByVal Rect As System.Drawing.Rectangle, ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal ColorIni As System.Drawing.Color, ByVal ColorFin As System.Drawing.Color, ByVal Direccion As Drawing2D.LinearGradientMode)
        Dim gbr As New System.Drawing.Drawing2D.LinearGradientBrush(Rect, ColorIni, ColorFin, Direccion)
        pe.Graphics.FillRectangle(gbr, Rect)
        gbr.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the control's full size from the origin; FromLTRB(0,0,W,H) yields a W×H rectangle.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Dibuja un borde en un control.")> _
        Public Shared Sub DibujarBordeYFondo(ByVal Ctr As System.Windows.Forms.Control, ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal Apariencia As zModTiposTPV.AparienciaBorde, ByVal ColorExterior As System.Drawing.Color, ByVal ColorInterior As System.Drawing.Color)
        DibujarBordeYFondo(Drawing.Rectangle.FromLTRB(0, 0, Ctr.Width, Ctr.Height), pe, Apariencia, ColorExterior, ColorInterior)
    End Sub
    ''' <summary>
    ''' The whole Rect is first painted with ColorExterior. FixedSingle then draws a solid frame
    ''' Tamanyo pixels wide in Apariencia.Color with ColorInterior inside, squared or rounded.
    ''' Fixed3D draws two-tone edge lines, adding an inner pair when Tamanyo &gt; 1, then the
    ''' interior. Any other style leaves only the exterior fill. Most border shapes are laid out
    ''' from (0,0) using only Rect's width and height, so they line up with Rect when Rect starts at
    ''' the origin.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Dibuja un borde en un control.")> _
    Public Shared Sub DibujarBordeYFondo(ByVal Rect As System.Drawing.Rectangle, ByRef pe As System.Windows.Forms.PaintEventArgs, ByVal Apariencia As zModTiposTPV.AparienciaBorde, ByVal ColorExterior As System.Drawing.Color, ByVal ColorInterior As System.Drawing.Color)
        Dim bordeExterior As New System.Drawing.SolidBrush(ColorExterior)
        Dim bordeInterior As New System.Drawing.SolidBrush(ColorInterior)

        pe.Graphics.FillRectangle(bordeExterior, Rect)

        If Apariencia.EstiloBorde = BorderStyle.FixedSingle Then
            'Fragmento antiguo: Dos rectángulos con esquinas cuadradas
            pe.Graphics.SmoothingMode = SmoothingMode.None

            ' Negative widths are treated as zero.
            If Apariencia.Tamanyo < 0 Then Apariencia.Tamanyo = 0
            Dim inColor As System.Drawing.Color
            ' An unset Color equals the default Color value, and in that case the frame is drawn
            ' in black.
            If Apariencia.Color = Nothing Then
                inColor = Drawing.Color.Black
            Else
                inColor = Apariencia.Color
            End If
            Dim pincelBorde As New SolidBrush(inColor)
            ' Squared frame: the clip excludes the inner rectangle r2, so the border brush paints
            ' only the ring before r2 is filled. At 100×40 with Tamanyo 2, r2 runs from (2,2) to
            ' (98,38), which is 96×36.
            If Apariencia.RadioCurvatura <= 0 Then
                Dim r1 As Rectangle = System.Drawing.Rectangle.FromLTRB(0, 0, Rect.Width, Rect.Height)
                Dim r2 As Rectangle = System.Drawing.Rectangle.FromLTRB(Apariencia.Tamanyo, Apariencia.Tamanyo, r1.Width - Apariencia.Tamanyo, r1.Height - Apariencia.Tamanyo)

                pe.Graphics.SetClip(r2, CombineMode.Exclude)
                pe.Graphics.FillRectangle(pincelBorde, r1)
                pe.Graphics.ResetClip()
                pe.Graphics.FillRectangle(bordeInterior, r2)
            Else
                ' The inner radius is reduced by the frame width so both curves stay concentric;
                ' radius 8 with Tamanyo 2 gives inner radius 6. When Tamanyo reaches the radius,
                ' the inner radius is 0 or less and the inner corners come out square.
                Dim r1 As Rectangle = System.Drawing.Rectangle.FromLTRB(0, 0, Rect.Width, Rect.Height)
                Dim p1 As Drawing2D.GraphicsPath = zClsGraf.PathRectanguloRedondeado(r1, Apariencia.RadioCurvatura)
                Dim p2 As Drawing2D.GraphicsPath = zClsGraf.PathRectanguloRedondeado( _
                                                    System.Drawing.Rectangle.FromLTRB(Apariencia.Tamanyo, Apariencia.Tamanyo, r1.Width - Apariencia.Tamanyo, r1.Height - Apariencia.Tamanyo), _
                                                    Apariencia.RadioCurvatura - Apariencia.Tamanyo _
                                                  )

                ' An opaque interior is painted over the outer shape. A transparent interior would
                ' paint nothing, so the clip instead limits the border color to the ring, and the
                ' ColorExterior fill stays visible in the middle.
                If ColorInterior <> Color.Transparent Then
                    pe.Graphics.FillPath(pincelBorde, p1)
                    pe.Graphics.FillPath(bordeInterior, p2)
                Else
                    pe.Graphics.SetClip(p2, CombineMode.Exclude)
                    pe.Graphics.FillPath(pincelBorde, p1)
                    pe.Graphics.ResetClip()
                End If

                p1.Dispose()
                p2.Dispose()
            End If
            pincelBorde.Dispose()

        ElseIf Apariencia.EstiloBorde = BorderStyle.Fixed3D Then
            'Fragmento antiguo: Dibuja un borde típico de un control: tres lados con degradados negros, uno blanco
            '#El rectángulo exterior puede no concordar con los bordes exteriores del control, porque el borde puede ser mas grande que un pixel.
            Dim bordeSombra As New System.Drawing.Pen(System.Drawing.Color.FromArgb(113, 111, 100))
            Dim bordeSombra2 As New System.Drawing.Pen(System.Drawing.Color.FromArgb(157, 157, 161))
            Dim bordeIluminacion As New System.Drawing.Pen(System.Drawing.Color.FromArgb(241, 239, 226))
            Dim bordeIluminacion2 As New System.Drawing.Pen(System.Drawing.Color.White)

            ' Square 3D edges: top and left get bordeSombra2 and bottom and right get
            ' bordeIluminacion2, each one pixel wide. When Tamanyo > 1 a second line in the other
            ' pen is drawn one pixel further in. The interior is then Rect shrunk by Tamanyo on
            ' every side, so at 100×30 with Tamanyo 2 it is 96×26 at (2,2).
            If Apariencia.RadioCurvatura <= 0 Then
                pe.Graphics.SmoothingMode = SmoothingMode.None
                pe.Graphics.DrawLine(bordeSombra2, 0, 0, Rect.Width - 2, 0)
                pe.Graphics.DrawLine(bordeSombra2, 0, 0, 0, Rect.Height - 2)
                If Apariencia.Tamanyo > 1 Then pe.Graphics.DrawLine(bordeSombra, 1, 1, Rect.Width - 3, 1)
                If Apariencia.Tamanyo > 1 Then pe.Graphics.DrawLine(bordeSombra, 1, 1, 1, Rect.Height - 3)
                pe.Graphics.DrawLine(bordeIluminacion2, 0, Rect.Height - 1, Rect.Width - 1, Rect.Height - 1)
                pe.Graphics.DrawLine(bordeIluminacion2, Rect.Width - 1, Rect.Height - 1, Rect.Width - 1, 0)
                If Apariencia.Tamanyo > 1 Then pe.Graphics.DrawLine(bordeIluminacion, 1, Rect.Height - 2, Rect.Width - 2, Rect.Height - 2)
                If Apariencia.Tamanyo > 1 Then pe.Graphics.DrawLine(bordeIluminacion, Rect.Width - 2, Rect.Height - 2, Rect.Width - 2, 1)
                pe.Graphics.FillRectangle(bordeInterior, System.Drawing.Rectangle.Inflate(Rect, -Apariencia.Tamanyo, -Apariencia.Tamanyo))
            Else
                ' Rounded 3D edges are antialiased. The interior is filled first so the strokes
                ' land on top of it. The outline rectangle is one pixel smaller than Rect, which
                ' keeps the right and bottom strokes inside the area.
                pe.Graphics.SmoothingMode = SmoothingMode.AntiAlias
                Dim pRelleno As Drawing2D.GraphicsPath = zClsGraf.PathRectanguloRedondeado(Rect, Apariencia.RadioCurvatura)
                pe.Graphics.FillPath(bordeInterior, pRelleno)
                pRelleno.Dispose()

                Dim rec As Rectangle = System.Drawing.Rectangle.FromLTRB(0, 0, Rect.Width - 1, Rect.Height - 1)
                Dim p As Drawing2D.GraphicsPath = zClsGraf.PathSemiRectanguloSuperiorRedondeado(rec, Apariencia.RadioCurvatura)
                ' The outer strokes are 2 pixels wide. bordeIluminacion2 is widened here, before
                ' its first use a few lines below.
                bordeSombra2.Width = 2
                pe.Graphics.DrawPath(bordeSombra2, p)
                bordeIluminacion2.Width = 2
                p.Dispose()
                p = zClsGraf.PathSemiRectanguloInferiorRedondeado(rec, Apariencia.RadioCurvatura)
                pe.Graphics.DrawPath(bordeIluminacion2, p)

                ' This block moves rec one pixel in, and the next block reuses that inset rec. The
                ' two conditions must stay identical, or the lower half would be drawn on the
                ' outer rectangle.
                If Apariencia.Tamanyo > 1 Then
                    rec = System.Drawing.Rectangle.FromLTRB(1, 1, Rect.Width - 2, Rect.Height - 2)
                    p.Dispose()
                    p = zClsGraf.PathSemiRectanguloSuperiorRedondeado(rec, Apariencia.RadioCurvatura - 1)
                    pe.Graphics.DrawPath(bordeSombra, p)
                End If
                If Apariencia.Tamanyo > 1 Then
                    p.Dispose()
                    p = zClsGraf.PathSemiRectanguloInferiorRedondeado(rec, Apariencia.RadioCurvatura - 1)
                    pe.Graphics.DrawPath(bordeIluminacion, p)
                End If
                ' Each reassignment of p disposes the previous path first, so only the last one is
                ' left to release here.
                p.Dispose()
            End If

            bordeSombra.Dispose()
            bordeSombra2.Dispose()
            bordeIluminacion.Dispose()
            bordeIluminacion2.Dispose()
        End If



        bordeExterior.Dispose()
        bordeInterior.Dispose()
    End Sub

    ''' <summary>
    ''' Builds a region of the given size at the origin with a fixed 6-pixel corner radius. The
    ''' Region is created before the Using block disposes the path.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Devuelve la region del tamaño indicado con esquinas redondeadas.")> _
    Public Shared Function RegionFormRedondeado(ByVal sz As System.Drawing.Size) As Region
        Const radius As Integer = 6
        Using pathForma As GraphicsPath = PathRectanguloRedondeado(New Rectangle(Point.Empty, sz), radius)
            Return New Region(pathForma)
        End Using
    End Function
    ''' <summary>
    ''' A radius of zero or less gives a plain rectangle. Otherwise a square box 2×radio wide is
    ''' moved to each corner in clockwise order, and one quarter arc is added per corner.
    ''' GraphicsPath joins consecutive arcs with straight edges, and CloseFigure joins the last arc
    ''' to the first. For (0,0,100,40) with radio 5, the boxes sit at (0,0), (90,0), (90,30) and
    ''' (0,30), each 10×10.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Devuelve el path de un rectángulo con esquinas redondeadas.")> _
        Public Shared Function PathRectanguloRedondeado(ByVal rect As Rectangle, ByVal radio As Integer) As Drawing2D.GraphicsPath
        If radio <= 0 Then
            Dim graphPath_1 As New GraphicsPath()
            graphPath_1.AddRectangle(rect)
            Return graphPath_1
        Else
            Dim diam As Integer = 2 * radio
            Dim sizeRadio As New Size(diam, diam)
            Dim r As New Rectangle(rect.Location, sizeRadio)
            ' top left arc 
            Dim graphPath As New GraphicsPath()
            graphPath.AddArc(r, 180, 90)

            ' top right arc 
            r.X = rect.Right - diam
            graphPath.AddArc(r, 270, 90)

            ' bottom right arc 
            r.Y = rect.Bottom - diam
            graphPath.AddArc(r, 0, 90)

            ' bottom left arc
            r.X = rect.Left
            graphPath.AddArc(r, 90, 90)

            graphPath.CloseFigure()
            Return graphPath
        End If
    End Function
    ''' <summary>
    ''' Each corner gets its own radius, with negatives clamped to 0. A corner whose diameter is 0
    ''' gets a straight segment toward the next corner instead of an arc. The boxes are anchored to
    ''' their own corners, so different radii do not disturb one another. The path is disposed once
    ''' the Region has been built from it.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Devuelve el path de un rectángulo con esquinas redondeadas.")> _
       Public Shared Function RegionRectanguloRedondeado(ByVal rect As Rectangle, ByVal Radiotopleft As Integer, ByVal RadioTopRight As Integer, ByVal RadioBottomLeft As Integer, ByVal radioBottomRight As Integer) As Region
        Radiotopleft = Math.Max(0, Radiotopleft)
        RadioTopRight = Math.Max(0, RadioTopRight)
        RadioBottomLeft = Math.Max(0, RadioBottomLeft)
        radioBottomRight = Math.Max(0, radioBottomRight)

        Dim diam_Ul As Integer = 2 * Radiotopleft
        Dim diam_UR As Integer = 2 * RadioTopRight
        Dim diam_bL As Integer = 2 * RadioBottomLeft
        Dim diam_br As Integer = 2 * radioBottomRight
        Dim sizeRadio_ul As New Rectangle(rect.Location, New Size(diam_Ul, diam_Ul))
        Dim sizeRadio_UR As New Rectangle(New Point(rect.Right - diam_UR, rect.Location.Y), New Size(diam_UR, diam_UR))
        Dim sizeRadio_bL As New Rectangle(New Point(rect.Location.X, rect.Bottom - diam_bL), New Size(diam_bL, diam_bL))
        Dim sizeRadio_br As New Rectangle(New Point(rect.Right - diam_br, rect.Bottom - diam_br), New Size(diam_br, diam_br))
        Dim graphPath As New GraphicsPath()

        ' top left arc 
        If diam_Ul > 0 Then graphPath.AddArc(sizeRadio_ul, 180, 90) Else graphPath.AddLine(sizeRadio_ul.Location, New Point(sizeRadio_UR.X, sizeRadio_ul.Y))

        ' top right arc 
        If diam_UR > 0 Then graphPath.AddArc(sizeRadio_UR, 270, 90) Else graphPath.AddLine(sizeRadio_UR.Location, New Point(sizeRadio_UR.X, sizeRadio_br.Y))

        ' bottom right arc 
        If diam_br > 0 Then graphPath.AddArc(sizeRadio_br, 0, 90) Else graphPath.AddLine(sizeRadio_br.Location, New Point(sizeRadio_bL.X, sizeRadio_br.Y))

        ' bottom left arc
        If diam_bL > 0 Then graphPath.AddArc(sizeRadio_bL, 90, 90) Else graphPath.AddLine(sizeRadio_bL.Location, New Point(sizeRadio_bL.X, sizeRadio_ul.Y))

        graphPath.CloseFigure()
        Dim rgn As New Region(graphPath)
        graphPath.Dispose()
        Return rgn

    End Function
    ''' <summary>
    ''' Builds an open path covering the upper-left half of the outline, used for the shadowed edge.
    ''' It starts at 135° on the bottom-left corner, runs up the left side, takes the full top-left
    ''' quarter and crosses the top. It stops at 315° on the top-right corner, where
    ''' PathSemiRectanguloInferiorRedondeado begins. With no radius it draws the left edge up from
    ''' Bottom-1 and the top edge to Right-1.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Devuelve el path de la mitad superior izquierda de un rectángulo con esquinas redondeadas.")> _
    Public Shared Function PathSemiRectanguloSuperiorRedondeado(ByVal rect As Rectangle, ByVal radio As Integer) As Drawing2D.GraphicsPath
        If radio <= 0 Then
            Dim graphPath_1 As New GraphicsPath()
            graphPath_1.AddLine(rect.Left, rect.Bottom - 1, rect.Left, rect.Top)
            graphPath_1.AddLine(rect.Left, rect.Top, rect.Right - 1, rect.Top)
            Return graphPath_1
        Else
            Dim diam As Integer = 2 * radio
            Dim sizeRadio As New Size(diam, diam)
            Dim r As New Rectangle(rect.Location, sizeRadio)
            ' top left arc   
            Dim graphPath As New GraphicsPath()

            r.Y = rect.Bottom - diam
            graphPath.AddArc(r, 135, 45)

            ' top
            r.Y = rect.Top
            graphPath.AddArc(r, 180, 90)

            ' top right arc 
            r.X = rect.Right - diam
            graphPath.AddArc(r, 270, 45)

            Return graphPath
        End If
    End Function
    ''' <summary>
    ''' Builds the complementary open lower-right half of the outline. It starts at 315° on the
    ''' top-right corner, runs down the right side through the bottom-right quarter and along the
    ''' bottom, and ends at 135° on the bottom-left corner. Together with the upper half it
    ''' completes the outline.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), System.ComponentModel.Description("Devuelve el path de la mitad inferior derecha de un rectángulo con esquinas redondeadas.")>
    Private Shared Function PathSemiRectanguloInferiorRedondeado(ByVal rect As Rectangle, ByVal radio As Integer) As Drawing2D.GraphicsPath
        If radio <= 0 Then
            Dim graphPath_1 As New GraphicsPath()
            graphPath_1.AddLine(rect.Left, rect.Bottom, rect.Right, rect.Bottom)
            graphPath_1.AddLine(rect.Right, rect.Bottom, rect.Right, rect.Top)
            Return graphPath_1
        Else
            Dim diam As Integer = 2 * radio
            Dim sizeRadio As New Size(diam, diam)
            Dim r As New Rectangle(rect.Location, sizeRadio)
            ' top right arc 
            Dim graphPath As New GraphicsPath()

            r.X = rect.Right - diam
            graphPath.AddArc(r, 315, 45)

            ' bottom right arc 
            r.Y = rect.Bottom - diam
            graphPath.AddArc(r, 0, 90)

            ' bottom left arc
            r.X = rect.Left
            graphPath.AddArc(r, 90, 45)

            Return graphPath
        End If
    End Function

#End Region

End Class
