' Holds one photo with its comment, date and the file names of the full image and its thumbnail
' under Directorio, and moves it between a capture source, an edit form and the remote file
' system. CapturarImagen gets a picture from a webcam form or a file dialog and shrinks it. The
' user edits comment and date on a temporary copy, and only after acceptance is this instance
' filled. GrabarImagen writes JPEGs and LeerImagen reads them back through memory streams, while
' the ParamEdicion methods snapshot and restore the editable state around an edit session. The
' shared helpers resize, crop and delete files without touching any instance.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports Traducs.Traducs

Public Class ClsFotografia
    ''' <summary>
    ''' Full-size image and thumbnail; both stay Nothing for an instance built from file names until
    ''' ConsultarImagen, EditarImagen or ImportarThumbnail loads them.
    ''' </summary>
    Public Imagen As Image
    Public ImagenPeque As Image
    Public Comentario As String
    Public Fecha As Date
    Public Directorio As String
    Public FicheroFoto As String
    Public FicheroThumbnail As String
    Public Indice As Integer
    ''' <summary>
    ''' Creada and Borrada are set only by callers; inside this class they are merely saved and
    ''' restored by the ParamEdicion methods.
    ''' </summary>
    Public Creada As Boolean
    Public Borrada As Boolean

    ''' <summary>
    ''' Shared bounds used by every instance, so changing them alters all later loads, captures and
    ''' thumbnails.
    ''' </summary>
    Public Shared TamMaximo As New Size(800, 600)
    Public Shared TamThumb As New Size(120, 80)

    ' Para control de cambios en la edición de fotografías
    Private CreadaIni As Boolean
    Private BorradaIni As Boolean
    Private ComentarioIni As String
    Private FechaIni As Date

    ''' <summary>
    ''' Remembered across all instances once a file has been picked in CapturarDeFichero, and from
    ''' then on it replaces the folder passed to CapturarImagen.
    ''' </summary>
    Private Shared UltimaRutaBusqueda As String


    Public Sub New()
        zInicializa(Nothing)
    End Sub

    Public Sub New(ByVal xImagen As Image)
        zInicializa(xImagen)
    End Sub

    Private Sub zInicializa(ByVal xImagen As Image)
        Imagen = xImagen
        ImagenPeque = Nothing
        Comentario = ""
        Fecha = Date.Today
        ' New photos default to today's date and the application's shared images folder.
        Directorio = zClsAplicacion.Rutas.ImagenesCompartidas
        FicheroFoto = ""
        FicheroThumbnail = ""
    End Sub

    ''' <summary>
    ''' Describes a photo already stored on disk; no image is read here, loading is deferred to the
    ''' methods that need the pixels.
    ''' </summary>
    Public Sub New(ByVal xIndice As Integer, ByVal xDirectorio As String, ByVal xFicheroFoto As String, ByVal xFicheroThumb As String, ByVal xFecha As Date, ByVal xComent As String)
        Indice = xIndice
        Directorio = xDirectorio
        FicheroFoto = xFicheroFoto
        FicheroThumbnail = xFicheroThumb
        Comentario = xComent
        Fecha = xFecha
        Imagen = Nothing
        ImagenPeque = Nothing
    End Sub

    Public Function CapturarImagen(ByVal RutaBusqueda As String, Optional ByVal ConThumbnail As Boolean = True, Optional ByVal Xmax As Integer = 0, Optional ByVal Ymax As Integer = 0, Optional ByVal VerInfo As Boolean = True) As Boolean
        If UltimaRutaBusqueda IsNot Nothing Then RutaBusqueda = UltimaRutaBusqueda

        Dim img As Image
        Using frmImag As New zFormFotosCapturaWebcam
            If frmImag.ExisteCapturador() Then
                img = frmImag.Capturar(RutaBusqueda)
            Else
                img = CapturarDeFichero(RutaBusqueda)
            End If
        End Using
        If img Is Nothing Then Return False


        ' Sizing rule: a zero in either bound fits within TamMaximo, unequal bounds fit within
        ' Xmax by Ymax keeping the aspect ratio, and equal bounds give a centred square crop, e.g.
        ' Xmax = Ymax = 100 yields exactly 100x100.
        If Xmax = 0 OrElse Ymax = 0 Then
            img = LimitarTamanyoImagen(img, TamMaximo)
        ElseIf Xmax <> Ymax Then
            img = LimitarTamanyoImagen(img, New Size(Xmax, Ymax))
        Else
            img = RedimensionarImagenEnCuadrado(img, Xmax)
        End If

        'Mostrar con la fecha actual. En el modo de captura espera esto.
        'Se crea foto temporal que se usa para edición.
        Dim CFoto As New ClsFotografia(img)

        ' The edit form works on CFoto, not on Me, so cancelling leaves this instance's image,
        ' comment and date untouched.
        Using frmEd As New zFormFotosEditar
            'Presentar para edición. Si se cancela, no hacer nada.
            If Not frmEd.Mostrar(CFoto, False, VerInfo) Then Return False
        End Using

        Comentario = ""
        Fecha = Date.Today
        Imagen = img
        If ConThumbnail Then
            ImagenPeque = LimitarTamanyoImagen(img, TamThumb)
        End If
        ' Comment and date come from what the user entered in the form on the temporary copy.
        Comentario = CFoto.Comentario
        Fecha = CFoto.Fecha

        Return True
    End Function

    Public Sub ConsultarImagen()
        If Imagen Is Nothing Then
            Imagen = LeerImagen(FicheroFoto, TamMaximo)
        End If
        If Imagen IsNot Nothing Then
            Using frmEd As New zFormFotosEditar
                ' Unlike EditarImagen, nothing is restored afterwards, whatever Mostrar returns.
                frmEd.Mostrar(Me, True, True)
            End Using
        End If
    End Sub

    Public Sub EditarImagen()
        If Imagen Is Nothing Then
            Imagen = LeerImagen(FicheroFoto, TamMaximo)
        End If
        If Imagen IsNot Nothing Then
            ' Mostrar receives Me, so edits land directly on this instance; these copies let a
            ' cancel put comment and date back.
            Dim sComentarioAnterior As String = Comentario
            Dim sFechaAnterior As Date = Fecha

            Using frmEd As New zFormFotosEditar
                If Not frmEd.Mostrar(Me, False, True) Then
                    Comentario = sComentarioAnterior
                    Fecha = sFechaAnterior
                End If
            End Using
        End If
    End Sub

    Public Function LeerImagen(ByVal Nombre As String, ByVal TamMax As Size) As Image
        Dim img As Image = Nothing

        ' Empty or missing names give Nothing without touching the file system.
        If Nombre Is Nothing OrElse Nombre = "" Then Return Nothing

        Try
            Dim sRutaCompleta As String = Directorio & "\" & Nombre
            If zClsAplicacion.RemoteFileSystem().FileExists(sRutaCompleta) Then
                Dim sMs As IO.MemoryStream = zClsAplicacion.RemoteFileSystem().FileToMemoryStream(sRutaCompleta)
                ' Copying into a new Bitmap detaches the result from the stream, which GDI+
                ' otherwise needs open for the image's whole life, so the stream can be closed
                ' below.
                Using imgTmp As Image = Image.FromStream(sMs)
                    img = New Bitmap(imgTmp)
                End Using
                sMs.Close()
            End If
        Catch ex As Exception

        End Try

        ' Any failure inside the Try leaves img as Nothing, so callers only ever see a bounded
        ' image or Nothing.
        If img IsNot Nothing Then
            img = LimitarTamanyoImagen(img, TamMax)
        End If

        Return img
    End Function

    Public Function GrabarImagen(Optional ByVal sFichero As String = Nothing, Optional ByVal sFicheroThumb As String = Nothing) As Boolean
        Dim mMS As New MemoryStream

        ' With no image nothing is written; exceptions inside the Try are swallowed, so the result
        ' is False only in this case.
        If Imagen Is Nothing Then Return False

        Try
            'Si no existe el directorio, se crea
            If zClsAplicacion.RemoteFileSystem().DirectoryExist(Directorio) = False Then zClsAplicacion.RemoteFileSystem().CreateDirectory(Directorio)

            ' Arguments left as Nothing fall back to the stored file names, so the same image can
            ' also be saved under other names.
            If sFichero Is Nothing Then sFichero = FicheroFoto
            If sFicheroThumb Is Nothing Then sFicheroThumb = FicheroThumbnail

            'Preparar memory stream y grabar la imagen
            Dim sRutaCompleta As String = Directorio & "\" & sFichero
            Imagen.Save(mMS, ImageFormat.Jpeg)
            zClsAplicacion.RemoteFileSystem().MemoryStreamToFile(mMS, sRutaCompleta)
            mMS.Close()

            'Mismo trabajo si hay miniatura
            If sFicheroThumb <> "" Then
                Dim msT As New MemoryStream
                sRutaCompleta = Directorio & "\" & sFicheroThumb
                ImagenPeque.Save(msT, ImageFormat.Jpeg)
                zClsAplicacion.RemoteFileSystem().MemoryStreamToFile(msT, sRutaCompleta)
                msT.Close()
            End If
        Catch ex As Exception

        End Try

        Return True
    End Function

    Public Sub BorrarImagen()
        Try
            'Si no existe el directorio, se crea
            If zClsAplicacion.RemoteFileSystem().DirectoryExist(Directorio) = False Then zClsAplicacion.RemoteFileSystem().CreateDirectory(Directorio)

            Dim sRutaCompleta As String = Directorio & "\" & FicheroFoto
            ' Each file is deleted only if present, and any error is ignored, so calling this
            ' twice is harmless.
            If zClsAplicacion.RemoteFileSystem().FileExists(sRutaCompleta) Then
                zClsAplicacion.RemoteFileSystem().DeleteFile(sRutaCompleta)
            End If

            sRutaCompleta = Directorio & "\" & FicheroThumbnail
            If zClsAplicacion.RemoteFileSystem().FileExists(sRutaCompleta) Then
                zClsAplicacion.RemoteFileSystem().DeleteFile(sRutaCompleta)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Public Sub ImportarThumbnail()
        ImagenPeque = LeerImagen(FicheroThumbnail, TamThumb)
    End Sub

    ''' <summary>
    ''' Call before an edit session so ParamEdicionRestaurar and ParamEdicionCreadaAhora have a
    ''' baseline to compare with.
    ''' </summary>
    Public Sub ParamEdicionCopiar()
        CreadaIni = Creada
        BorradaIni = Borrada
        ComentarioIni = Comentario
        FechaIni = Fecha
    End Sub

    Public Sub ParamEdicionRestaurar()
        Creada = CreadaIni
        Borrada = BorradaIni
        Comentario = ComentarioIni
        Fecha = FechaIni
    End Sub

    Public Function ParamEdicionCreadaAhora() As Boolean
        ' True only when Creada changed from False to True since the last ParamEdicionCopiar.
        If Creada AndAlso CreadaIni = False Then Return True Else Return False
    End Function

    '==================================================             FUNCIONES GENERALES

    Public Shared Function CapturarDeFichero(ByVal RutaBusqueda As String) As Image
        Dim OpenFileDialog1 As OpenFileDialog = New OpenFileDialog

        Dim nombreFichero As String
        Dim Imagen As Image = Nothing

        OpenFileDialog1.Title = Traduc(7249) ' "Seleccionar imagen"
        OpenFileDialog1.InitialDirectory = RutaBusqueda
        ' The translated text is the filter's description; the pattern admits jpg, jpeg, bmp, png
        ' and gif.
        OpenFileDialog1.Filter = Traduc(2227) & "|*.jpg;*.jpeg;*.bmp;*.png;*.gif"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            nombreFichero = OpenFileDialog1.FileName.Trim
            UltimaRutaBusqueda = My.Computer.FileSystem.GetParentPath(nombreFichero)
            If My.Computer.FileSystem.FileExists(nombreFichero) Then
                ' Image.FromFile keeps the file locked while the image lives; copying into a
                ' Bitmap and disposing the original releases it.
                Using imgTmp As Image = Image.FromFile(nombreFichero)
                    Imagen = New Bitmap(imgTmp)
                End Using
            End If
            Dim sNombreBase As String = My.Computer.FileSystem.GetName(nombreFichero)

        End If

        OpenFileDialog1.Dispose()
        Return Imagen

    End Function

    Public Shared Function LimitarTamanyoImagen(ByVal Imagen As Image, ByVal TamMax As Size) As Image
        ' Images already within both limits are returned as the same instance, not a copy.
        If Imagen.Width <= TamMax.Width AndAlso Imagen.Height <= TamMax.Height Then
            Return Imagen
        End If

        Dim ratiox As Double = CDbl(TamMax.Width) / CDbl(TamMax.Height)
        Dim ratioy As Double = CDbl(Imagen.Width) / Imagen.Height
        Dim escala As Double
        Dim NuevoTam As Size

        ' The tighter dimension sets the scale: 1600x900 into 800x600 gives ratiox 1.33 < ratioy
        ' 1.78, so escala = 800/1600 = 0.5 and the result is 800x450; 600x1200 takes the other
        ' branch with escala = 600/1200 = 0.5, giving 300x600.
        If ratiox > ratioy Then
            escala = CDbl(TamMax.Height) / Imagen.Height
            NuevoTam = New Size(CInt(Imagen.Width * escala), CInt(Imagen.Height * escala))
        Else
            escala = CDbl(TamMax.Width) / Imagen.Width
            NuevoTam = New Size(CInt(Imagen.Width * escala), CInt(Imagen.Height * escala))
        End If

        Return RedimensionarImagen(Imagen, NuevoTam.Width, NuevoTam.Height)

    End Function


    Public Shared Function RedimensionarImagen(ByVal ImagenIn As Image, ByVal x As Integer, ByVal y As Integer) As Image
        ' Always produces a new 24-bit RGB bitmap, so any transparency in the source is dropped.
        Dim imagenOut As Image = New Bitmap(x, y, Imaging.PixelFormat.Format24bppRgb)
        Dim v_g As Graphics = Graphics.FromImage(imagenOut)

        '*PARAMETROS DE CALIDAD
        v_g.InterpolationMode = InterpolationMode.HighQualityBicubic
        v_g.SmoothingMode = SmoothingMode.HighQuality
        v_g.PixelOffsetMode = PixelOffsetMode.HighQuality
        v_g.CompositingQuality = CompositingQuality.HighQuality

        '*DIBUJADO DE IMAGEN REDIMENSIONADA
        v_g.DrawImage(ImagenIn, New Rectangle(0, 0, x, y), 0, 0, ImagenIn.Width, ImagenIn.Height, GraphicsUnit.Pixel)
        v_g.Dispose()

        Return imagenOut
    End Function

    Public Shared Function RedimensionarImagenEnCuadrado(ByVal ImagenIn As Image, ByVal Lado As Integer) As Image
        Dim imagenOut As Image = New Bitmap(Lado, Lado, Imaging.PixelFormat.Format24bppRgb)
        Dim v_g As Graphics = Graphics.FromImage(imagenOut)

        '*PARAMETROS DE CALIDAD
        v_g.InterpolationMode = InterpolationMode.HighQualityBicubic
        v_g.SmoothingMode = SmoothingMode.HighQuality
        v_g.PixelOffsetMode = PixelOffsetMode.HighQuality
        v_g.CompositingQuality = CompositingQuality.HighQuality

        '*DIBUJADO DE IMAGEN REDIMENSIONADA
        Dim SobranX As Integer
        ' Crops the centred square of the shorter side and scales it to Lado: 640x480 gives
        ' SobranX = (640-480)\2 = 80, so source square x 80..560 of height 480 is drawn into Lado
        ' x Lado; smaller sources are enlarged too.
        If ImagenIn.Width >= ImagenIn.Height Then
            SobranX = (ImagenIn.Width - ImagenIn.Height) \ 2
            v_g.DrawImage(ImagenIn, New Rectangle(0, 0, Lado, Lado), SobranX, 0, ImagenIn.Height, ImagenIn.Height, GraphicsUnit.Pixel)
            v_g.Dispose()
            Return imagenOut
        Else
            SobranX = (ImagenIn.Height - ImagenIn.Width) \ 2
            v_g.DrawImage(ImagenIn, New Rectangle(0, 0, Lado, Lado), 0, SobranX, ImagenIn.Width, ImagenIn.Width, GraphicsUnit.Pixel)
            v_g.Dispose()
            Return imagenOut
        End If


    End Function


    Public Shared Sub BorrarFoto(ByVal sFoto As String, Optional ByVal sDirectorio As String = "")
        ' An empty directory means the shared images folder; a missing file is silently ignored.
        If sDirectorio = "" Then sDirectorio = zClsAplicacion.Rutas.ImagenesCompartidas

        Dim sRutaCompleta As String = sDirectorio & "\" & sFoto
        If zClsAplicacion.RemoteFileSystem().FileExists(sRutaCompleta) Then
            zClsAplicacion.RemoteFileSystem().DeleteFile(sRutaCompleta)
        End If

    End Sub


End Class
