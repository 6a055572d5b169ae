' Turns a photo into image bytes of set sizes: three JPEGs at widths 320, 540 and 720, built from
' a file path or from an in-memory Image, or a PNG icon whose longer side is at most 100 pixels.
' Each path first applies the EXIF orientation tag in place. For the JPEGs it then crops a
' portrait image to a centred square, while landscape images keep their ratio, and finally scales
' by width and encodes. The resize and crop helpers each return a new Bitmap, which the public
' methods dispose once its bytes are encoded. SeleccionarPathImagen opens a file dialog for
' picking the source path.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing
Imports Traducs.Traducs

Public Class ClsFotografiasSyleNex


    ''' <summary>
    ''' Start folder for SeleccionarPathImagen when it is called without a path.
    ''' </summary>
    Private UltimaRutaBusqueda As String = ""

    ''' <summary>
    ''' Returns name and bytes pairs in the order 320, 540, 720; an empty path, a missing file or a
    ''' short name gives an empty list rather than Nothing.
    ''' </summary>
    Public Function ObtenerImagenesJpgMultiTamanyo(pathFichero As String) As List(Of (Nombre As String, Datos As Byte()))
        Dim salida As New List(Of (Nombre As String, Datos As Byte()))

        If String.IsNullOrEmpty(pathFichero) Then
            Return salida
        End If

        ' LeerImagenDeFichero returns Nothing for a path that does not exist, so the check below
        ' is what handles missing files.
        Using imagen = LeerImagenDeFichero(pathFichero)
            'Intento de carga de la imagen
            If imagen Is Nothing Then
                Return salida
            End If

            ' Orientation must be applied before the portrait test, because a rotation by 90 or
            ' 270 degrees swaps width and height.
            NormalizaOrientacionImagen(imagen)

            Using imagenCuadrada = NormalizaSiImagenVertical(imagen)

                Dim NombreBase = IO.Path.GetFileName(pathFichero)
                ' The extension is dropped, so "foto.jpg" gives
                ' "foto-320.jpg" and the other widths. Names of four characters or fewer give an
                ' empty list.
                If NombreBase.Length <= 4 Then
                    Return salida
                End If
                NombreBase = IO.Path.GetFileNameWithoutExtension(NombreBase)

                ' Each width is scaled from the same cropped image rather than from the previous
                ' size, so quality loss does not add up; each is encoded at the default JPEG
                ' quality of 90.
                Dim Jpg320 = FicheroJpgConAchoFijo(imagenCuadrada, 320)
                salida.Add((NombreBase & "-320.jpg", Jpg320))

                Dim Jpg540 = FicheroJpgConAchoFijo(imagenCuadrada, 540)
                salida.Add((NombreBase & "-540.jpg", Jpg540))

                Dim Jpg720 = FicheroJpgConAchoFijo(imagenCuadrada, 720)
                salida.Add((NombreBase & "-720.jpg", Jpg720))

            End Using
        End Using

        Return salida

    End Function

    ''' <summary>
    ''' versión de la anterior adaptada para cuando se importa desde la BBDD central, no habrá ficheros físicos
    ''' </summary>
    ''' <param name="imagen"></param>
    ''' <returns></returns>
    Public Function ObtenerImagenesJpgMultiTamanyo(imagen As Image) As List(Of (Anchura As Integer, Datos As Byte()))
        ' Produces the same three widths as the path overload, keyed by width instead of file
        ' name; the caller keeps ownership of imagen, which is rotated in place here but not
        ' disposed.
        Dim salida As New List(Of (Anchura As Integer, Datos As Byte()))

        If imagen Is Nothing Then
            Return salida
        End If

        NormalizaOrientacionImagen(imagen)

        Dim imagenCuadrada = NormalizaSiImagenVertical(imagen)
        ' Only the crop is disposed: when NormalizaSiImagenVertical returned the caller's own
        ' image, Using gets Nothing, so that image stays alive.
        Using recorte = If(imagenCuadrada Is imagen, Nothing, imagenCuadrada)

            Dim Jpg320 = FicheroJpgConAchoFijo(imagenCuadrada, 320)
            salida.Add((320, Jpg320))

            Dim Jpg540 = FicheroJpgConAchoFijo(imagenCuadrada, 540)
            salida.Add((540, Jpg540))

            Dim Jpg720 = FicheroJpgConAchoFijo(imagenCuadrada, 720)
            salida.Add((720, Jpg720))

        End Using

        Return salida

    End Function

    ''' <summary>
    ''' Images no larger than 100 by 100 are encoded as they are, and larger ones are scaled so
    ''' their longer side is 100; an empty path gives Nothing.
    ''' </summary>
    Public Function ObtenerImagenIconoPng(pathFichero As String) As Byte()

        If String.IsNullOrEmpty(pathFichero) Then
            Return Nothing
        End If

        Using ImagenOrig = Image.FromStream(zClsAplicacion.RemoteFileSystem().FileToMemoryStream(pathFichero))
            'Intento de carga de la imagen
            If ImagenOrig Is Nothing Then
                Return Nothing
            End If

            NormalizaOrientacionImagen(ImagenOrig)

            If ImagenOrig.Width <= 100 AndAlso ImagenOrig.Height <= 100 Then
                'no requiere normalización marginal (lo aplica cada generación)
                Return GenerarFicheroPng(ImagenOrig)
            End If

            'Aplicamos redimensión para tenerlo en ambos lados a 100
            If ImagenOrig.Width >= ImagenOrig.Height Then
                ' Landscape or square images fix the width, so 400x300 gives 100x75; portrait ones
                ' fix the height, so 300x400 gives 75x100, and the icon is square only for a
                ' square source.
                Using ImagenCuadrada = ImagenRedimensionarAnchoManteniendoRatio(ImagenOrig, 100)
                    Return GenerarFicheroPng(ImagenCuadrada)
                End Using
            End If

            Using ImagenCuadrada = ImagenRedimensionarAltoManteniendoRatio(ImagenOrig, 100)
                Return GenerarFicheroPng(ImagenCuadrada)
            End Using

        End Using
    End Function

#Region "Funciones locales"
    ''' <summary>
    ''' Image.FromFile keeps the file open until the image is disposed, which is why the caller
    ''' wraps the result in Using.
    ''' </summary>
    Private Function LeerImagenDeFichero(path As String) As Image
        If My.Computer.FileSystem.FileExists(path) Then
            Return Image.FromFile(path)
        End If

        Return Nothing
    End Function

    Private Function ImagenRedimensionarAnchoManteniendoRatio(imagenIn As Image, DX As Integer) As Image
        ' Height follows the ratio in Decimal, rounded half away from zero: 1000x750 at width 540
        ' gives 750*540/1000 = 405, and 333x250 at width 100 gives 75.075, so 75.
        Dim DY As Integer = CInt(Math.Round(Decimal.Divide(Decimal.Multiply(imagenIn.Height, DX), imagenIn.Width), 0, MidpointRounding.AwayFromZero))
        Return ImagenRedimensionar(imagenIn, DX, DY)
    End Function

    Private Function ImagenRedimensionarAltoManteniendoRatio(imagenIn As Image, DY As Integer) As Image
        ' Works like the width version with the axes swapped: 300x400 scaled to height 100 gives
        ' 300*100/400 = 75 wide.
        Dim DX As Integer = CInt(Math.Round(Decimal.Divide(Decimal.Multiply(imagenIn.Width, DY), imagenIn.Height), 0, MidpointRounding.AwayFromZero))
        Return ImagenRedimensionar(imagenIn, DX, DY)
    End Function

    Private Function ImagenRedimensionar(imagenIn As Image, DX As Integer, DY As Integer) As Image


        Dim bitRedimensionado As New Bitmap(DX, DY, PixelFormat.Format24bppRgb)
        ' Copies the source DPI so the output keeps the same resolution metadata.
        bitRedimensionado.SetResolution(imagenIn.HorizontalResolution, imagenIn.VerticalResolution)

        Using g As Graphics = Graphics.FromImage(bitRedimensionado)
            ' Before I draw the image, let's clear out the surrounding area

            g.CompositingMode = CompositingMode.SourceOver
            g.CompositingQuality = CompositingQuality.HighQuality

            g.InterpolationMode = InterpolationMode.HighQualityBicubic

            g.SmoothingMode = SmoothingMode.HighQuality
            g.PixelOffsetMode = PixelOffsetMode.HighQuality

            ' White background under SourceOver blending, so transparent areas of a PNG or GIF
            ' source come out white in the 24-bit bitmap, which has no alpha.
            g.Clear(Color.White)

            ' The whole source rectangle is stretched into DX by DY, and this is where the scaling
            ' happens.
            g.DrawImage(imagenIn, New Rectangle(0, 0, DX, DY), 0, 0, imagenIn.Width, imagenIn.Height, GraphicsUnit.Pixel)
        End Using

        Return bitRedimensionado

    End Function

    ''' <summary>
    ''' Copies a DX by DY region starting at X,Y at full size; it returns Nothing when the region
    ''' runs past the right or bottom edge.
    ''' </summary>
    Private Function ImagenRecortar(imagenIn As Image, X As Integer, Y As Integer, DX As Integer, DY As Integer) As Image

        If X + DX > imagenIn.Width Then
            Return Nothing
        End If
        If Y + DY > imagenIn.Height Then
            Return Nothing
        End If

        Dim bitRecortada As New Bitmap(DX, DY, PixelFormat.Format24bppRgb)
        bitRecortada.SetResolution(imagenIn.HorizontalResolution, imagenIn.VerticalResolution)

        Using g As Graphics = Graphics.FromImage(bitRecortada)

            '############# Added these line #############
            g.CompositingMode = CompositingMode.SourceCopy
            ' SourceCopy writes the source pixels over the target instead of blending them, so no
            ' background fill comes before the draw.
            g.CompositingQuality = CompositingQuality.HighQuality

            g.InterpolationMode = InterpolationMode.HighQualityBicubic

            g.SmoothingMode = SmoothingMode.HighQuality
            g.PixelOffsetMode = PixelOffsetMode.HighQuality

            ' Source and destination rectangles are both DX by DY, so pixels are copied without
            ' scaling.
            g.DrawImage(imagenIn, New Rectangle(0, 0, DX, DY), X, Y, DX, DY, GraphicsUnit.Pixel)
        End Using

        Return bitRecortada


    End Function

    ''' <summary>
    ''' Uses the JPEG codec with a quality level from 0 to 100, which defaults to 90.
    ''' </summary>
    Private Function GenerarFicheroJpg(ByVal imagen As Image, Optional ByVal NivelCalidad As Long = 90L) As Byte()
        Dim encoder As ImageCodecInfo = GetImageEncoder(ImageFormat.Jpeg)

        Dim qualityEncoder As Encoder = System.Drawing.Imaging.Encoder.Quality

        Dim qualityParameters As New EncoderParameters(1)
        qualityParameters.Param(0) = New EncoderParameter(qualityEncoder, NivelCalidad)
        Dim FicheroSalida As New IO.MemoryStream
        imagen.Save(FicheroSalida, encoder, qualityParameters)

        Return FicheroSalida.ToArray
    End Function

    Private Function GetImageEncoder(ByVal format As ImageFormat) As ImageCodecInfo
        Dim codecs() As ImageCodecInfo = ImageCodecInfo.GetImageEncoders()

        For Each codec As ImageCodecInfo In codecs
            ' Picks the codec by matching the format's GUID; Nothing when no encoder for that
            ' format is installed.
            If codec.FormatID = format.Guid Then
                Return codec
            End If
        Next

        Return Nothing

    End Function

    Private Function GenerarFicheroPng(ByVal imagen As Image) As Byte()

        Dim FicheroSalida As New IO.MemoryStream
        ' PNG is lossless, so no quality parameter is passed.
        imagen.Save(FicheroSalida, ImageFormat.Png)
        Return FicheroSalida.ToArray()

    End Function

    Private Sub NormalizaOrientacionImagen(imagen As Image)
        'La información de la rotación física de la imagen se encuentra en la propiedad 274 (0x0112)
        'de la imagen. Simplemente depende del valor se deberá rotar.

        If Array.IndexOf(imagen.PropertyIdList, 274) > -1 Then
            Dim OrientacionCentrar = CInt(imagen.GetPropertyItem(274).Value(0))
            ' Values outside 1 to 8 leave both the image and its tag unchanged.
            If OrientacionCentrar < 1 OrElse OrientacionCentrar > 8 Then Exit Sub


            Select OrientacionCentrar
                ' Each case undoes the stored orientation so the pixels end upright: 3 turns 180
                ' degrees, 6 and 8 turn 90 and 270, and 2, 4, 5 and 7 also mirror horizontally.
                Case 1
                    'ninguna accion
                Case 2
                    imagen.RotateFlip(RotateFlipType.RotateNoneFlipX)
                Case 3
                    imagen.RotateFlip(RotateFlipType.Rotate180FlipNone)
                Case 4
                    imagen.RotateFlip(RotateFlipType.Rotate180FlipX)
                Case 5
                    imagen.RotateFlip(RotateFlipType.Rotate90FlipX)
                Case 6
                    imagen.RotateFlip(RotateFlipType.Rotate90FlipNone)
                Case 7
                    imagen.RotateFlip(RotateFlipType.Rotate270FlipX)
                Case 8
                    imagen.RotateFlip(RotateFlipType.Rotate270FlipNone)
            End Select

            ' Once applied, the tag is removed, so a second call on the same image, such as an
            ' already processed object passed to the Image overload, does not rotate it again.
            imagen.RemovePropertyItem(274)

        End If
    End Sub

    Private Function NormalizaSiImagenVertical(imagen As Image) As Image
        If imagen.Height > imagen.Width Then
            ' Crops a portrait image to a centred square whose side is its width: 600x1000 gives Y
            ' = 200 and a 600x600 crop; with an odd difference CInt rounds half to even, so
            ' 600x1001 gives 200.5 and Y = 200. Landscape and square images come back as the same
            ' object.
            Return ImagenRecortar(imagen, 0, CInt(Decimal.Divide((imagen.Height - imagen.Width), 2L)), imagen.Width, imagen.Width)
        End If
        Return imagen
    End Function

    Private Function FicheroJpgConAchoFijo(imagen As Image, DX As Integer) As Byte()

        ' The scaled copy is disposed as soon as its JPEG bytes exist.
        Using imagenReducada = ImagenRedimensionarAnchoManteniendoRatio(imagen, DX)

            Return GenerarFicheroJpg(imagenReducada)

        End Using

    End Function

#End Region

    'Selector de Path a cargar datos, puede ser local o remoto
    Public Function SeleccionarPathImagen(Optional RutaBusqueda As String = "") As String
        'Selector de ficheros
        Dim ofDlg As New OpenFileDialog
        ' An empty argument falls back to UltimaRutaBusqueda.
        If String.IsNullOrEmpty(RutaBusqueda) Then
            RutaBusqueda = UltimaRutaBusqueda
        End If
        ofDlg.Title = Traduc(7249)
        ofDlg.InitialDirectory = RutaBusqueda
        ' A single filter entry covers all the listed extensions, labelled by Traduc(2227).
        ofDlg.Filter = Traduc(2227) & "|*.jpg;*.jpeg;*.bmp;*.png;*.gif"
        ofDlg.FilterIndex = 1
        ' RestoreDirectory puts the process working directory back after the dialog closes.
        ofDlg.RestoreDirectory = True
        ' Cancel gives an empty string; an accepted file name is returned trimmed.
        If ofDlg.ShowDialog() = DialogResult.OK Then
            Return ofDlg.FileName.Trim
        End If
        Return ""
    End Function

End Class
