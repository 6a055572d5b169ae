Imports System.Drawing
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaUtil

Partial Public Class SecondScreenManager

#Region "Atributos"

    Private ReadOnly FormularioPrincipal As Form
    Private WithEvents Formulario As Form
    Private DsDatosSegundaPantalla As DsSegundaPantalla
    Private Pantalla As Screen

#End Region

#Region "Clases internas"

    Partial Public Class PresentationPlayer
        Implements IDisposable

#Region "Atributos"

        ''' <summary>
        ''' Windows Forms timer, so Tick runs on the UI thread and the handlers can touch the
        ''' PictureBox and player directly.
        ''' </summary>
        Private WithEvents Timer As Timer

        Private ReadOnly PictureBox As PictureBox
        Private WithEvents reproductor As AxWMPLib.AxWindowsMediaPlayer
        Private ReadOnly QueueImagenesAMostrar As Queue(Of DsSegundaPantalla.SegundaPantallaPresentacionRow)
        Private ReadOnly Marquesina As Marquesina
        Private ReadOnly DsDatosSegundaPantalla As DsSegundaPantalla
        ''' <summary>
        ''' Set after the first Dispose so a second call does not dispose the timer and marquee
        ''' again.
        ''' </summary>
        Private EstaDisposed As Boolean

#End Region

#Region "Métodos Públicos"

        ''' <summary>
        ''' The PictureBox and player come from the caller and stay owned by it. Dispose only
        ''' releases the timer and marquee created here.
        ''' </summary>
        Public Sub New(ByVal datosSegundaPantalla As DsSegundaPantalla,
                       ByVal picturePresentacion As PictureBox,
                       ByVal axReproductor As AxWMPLib.AxWindowsMediaPlayer,
                       ByVal marquesinaTitular As Marquesina)

            Me.PictureBox = picturePresentacion
            Me.Marquesina = New Marquesina(Me.PictureBox, marquesinaTitular)
            Me.Timer = New Timer()

            Me.reproductor = axReproductor

            Me.DsDatosSegundaPantalla = datosSegundaPantalla

            Me.QueueImagenesAMostrar = New Queue(Of DsSegundaPantalla.SegundaPantallaPresentacionRow)()

            'Inicializamos los elementos gráficos.
            Me.PictureBox.Image = Nothing
            ' Starts in image mode: picture in front, player behind and disabled until a video
            ' slide calls VisibleReproduccion(True).
            Me.PictureBox.BringToFront()
            Me.PictureBox.Show()

            Me.reproductor.SendToBack()
            Me.reproductor.Enabled = False

        End Sub

        ''' <summary>
        ''' LlenarPresentacion appends without clearing, so a second call enqueues every active
        ''' slide again and each then shows twice per cycle.
        ''' </summary>
        Public Sub IniciarMostradoPresentación()
            'Llenamos el objeto que contiene la información necesaria para construir las imágenes.
            Me.LlenarPresentacion()

            'Invocamos al método que muestra la siguiente imagen.
            Me.MostrarSiguienteImagen()
        End Sub

        ''' <summary>
        ''' Only objects created in the constructor are disposed. The player and PictureBox are left
        ''' to their owner.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose

            If Not Me.EstaDisposed Then

                If Not Me.Timer Is Nothing Then
                    Me.Timer.Dispose()
                End If

                If Not Me.Marquesina Is Nothing Then
                    Me.Marquesina.Dispose()
                End If

            End If

            Me.EstaDisposed = True

        End Sub

#End Region

#Region "Métodos privados"

        ''' <summary>
        ''' Every slide of the second screen's settings enters the queue, in their Orden (the settings
        ''' hold no active flag). With none, MostrarSiguienteImagen finds the queue empty and shows nothing.
        ''' </summary>
        Private Sub LlenarPresentacion()
            'Leemos los registros de la presentación en su orden.
            Dim filasPresentacion = Me.DsDatosSegundaPantalla.SegundaPantallaPresentacion.Select("", "Orden")

            'Recorremos cada uno de esos registros, añadiéndolos a la cola de imágenes a mostrar.
            For Each current As DsSegundaPantalla.SegundaPantallaPresentacionRow In filasPresentacion

                Me.QueueImagenesAMostrar.Enqueue(current)

            Next
        End Sub

        ''' <summary>
        ''' Round robin: the slide is dequeued, shown, then enqueued again at the tail. A slide
        ''' whose display throws is not put back and leaves the cycle.
        ''' </summary>
        Private Sub MostrarSiguienteImagen()

            ' Position used when a slide has no Orden of its own.
            Dim posicionStandBy = CapaUtil.ParametrosInformes.Instancia.PosicionImagenSegundaPantallaStandBy
            Dim totalImagenes = Me.QueueImagenesAMostrar.Count()

            'Si había alguna imagen que mostrar...
            If totalImagenes > 0 Then

                'Extraemos el primer elemento de la queue de imágenes
                Dim siguienteSlide = Me.QueueImagenesAMostrar.Dequeue
                Dim modoReproduccion = CapaDatos.DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum.Secuencial
                Dim posicionActual As Integer

                Try
                    ' Stops any video still playing before the next slide takes the screen.
                    Me.reproductor.Ctlcontrols.stop()

                    'La ubicación en la que se encontraba, podrá ser la primera de stand by o aquella que tenga marcado.  
                    posicionActual = If(
                        siguienteSlide.IsOrdenNull,
                        posicionStandBy,
                        siguienteSlide.Orden
                    )

                    Me.EstablecerImagenesEnPosiciones(siguienteSlide, posicionActual)

                    ' Turns Secuencial or a null mode into Imagen before choosing how to show the
                    ' slide.
                    modoReproduccion = Me.EstablecerModoReproduccionSlide(siguienteSlide)

                    Me.SeleccionarModoMostrado(siguienteSlide, modoReproduccion)

                    'Volvemos a insertar el siguiente elemento al final de la cola, para seguir con la ciclicidad.
                    Me.QueueImagenesAMostrar.Enqueue(siguienteSlide)

                Catch
                    'En el caso de que se haya producido el clic de cerrar la aplicación mientras el objeto 
                    ' estaba inicializando o liberando recursos, capturará esta excepción
                End Try

            End If

        End Sub

        Private Sub SeleccionarModoMostrado(
            ByVal slide As DsSegundaPantalla.SegundaPantallaPresentacionRow,
            ByVal modoReproduccion As DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum
            )

            ' TiempoMostrado is in seconds. Not set or 0 falls back to 3000 ms. A negative value
            ' throws when assigned to Timer.Interval and ends in the caller's Catch.
            Dim milisegundos = If(slide.IsTiempoMostradoNull, 0, CInt(slide.TiempoMostrado * 1000))
            Dim existeTiempoMuestraDefinida = milisegundos <> 0

            'Definimos el tiempo que esta imagen se tiene que mostrar
            Me.Timer.Interval = If(existeTiempoMuestraDefinida, milisegundos, 3000)

            'Si se ha definido el campo intervalo en la tabla SegundaPantallaPresentacion,
            ' disparará el método recursivamente para poder mostrarlas en el mismo marco.
            '
            ' Además, evaluará si se ha definido el modo repetición secuencial. Si no, buscará la imagen 
            ' que tenga el número de visualizaciones más bajo.

            If Me.Timer.Interval > 0 Then

                Select Case modoReproduccion

                    Case DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum.Secuencial

                        If Me.reproductor.Visible Then

                            'Cambiamos la visibilidad si se viene de un vídeo
                            Me.VisibleReproduccion(False)

                        End If

                        'Reactivamos el timer, el cual volverá a disparar el evento de mostrar imagen.
                        Me.Timer.Start()

                    Case DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum.Imagen
                        'Si el tipo de reproducción escogido es imagen, marcamos la visibilidad
                        Me.Mostrar(slide)

                        ' Each Tick calls MostrarSiguienteImagen, which sets the next slide's
                        ' interval and restarts the timer.
                        Me.IniciarTimerVisualizacion(Me.Timer, AddressOf Me.MostrarSiguienteImagen)

                    ' For video the timer is re-armed with the time left on the clip, not with
                    ' Intervalo.
                    Case DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum.Video
                        'Si el tipo de reproducción es vídeo, lo vuelve a pasar

                        'Mostramos el reproductor.
                        Me.VisibleReproduccion(True)

                        'Lo reproducimos.
                        Me.ReproducirVideo(slide, Me.Timer, AddressOf Me.MostrarSiguienteImagen)

                End Select

            End If

        End Sub

        ''' <summary>
        ''' Hiding also brings the PictureBox to the front so the image layer is visible again.
        ''' </summary>
        Private Sub VisibleReproduccion(ByVal visible As Boolean)

            'Si el reproductor ya no está en pantalla, mostramos la imagen.
            reproductor.Visible = visible

            reproductor.Enabled = visible

            If (visible) Then
                reproductor.BringToFront()

            Else

                reproductor.SendToBack()
                PictureBox.BringToFront()
            End If

        End Sub

        ''' <summary>
        ''' The filter compares the Id column to slide.Linea as a quoted string. Each matching row is
        ''' drawn in its own position.
        ''' </summary>
        Private Sub EstablecerImagenesEnPosiciones(ByVal slide As DsSegundaPantalla.SegundaPantallaPresentacionRow, ByVal posicionActual As Integer)

            'Si el slide que se está tratando tiene definidas imágenes para las posiciones restantes, las inserta
            Dim filasImagenesPosicion = Me.DsDatosSegundaPantalla.SegundaPantallaPresentacionImagenesPosicion.Select(
                Me.DsDatosSegundaPantalla.SegundaPantallaPresentacionImagenesPosicion.IdColumn.ColumnName & " = '" & slide.Linea & "'"
            )

            'Inicialmente, escribimos las imágenes que corresponden a posiciones distintas que tengan 
            ' establecidas la nueva parrilla como modo reproducción.
            For Each currentPosicion In filasImagenesPosicion
                Me.Mostrar(currentPosicion)
            Next

        End Sub

        ''' <summary>
        ''' Secuencial and a null mode both become Imagen. Any other stored mode is returned
        ''' unchanged.
        ''' </summary>
        Private Function EstablecerModoReproduccionSlide(ByVal slide As DsSegundaPantalla.SegundaPantallaPresentacionRow) As DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum

            Dim modoReproduccionImagen = DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum.Imagen
            Dim modoReproduccion = CType(slide.TipoElemento, DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum)

            'Si el slide tiene definido que se debe de reproducir secuencialmente, cambiamos el modo reproducción
            Dim isSecuencial = EsModoReproduccion(modoReproduccion,
                                                  DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum.Secuencial)

            modoReproduccion = If(
                isSecuencial Or slide.IsTipoElementoNull,
                modoReproduccionImagen,
                modoReproduccion
            )

            Return modoReproduccion

        End Function

        ''' <summary>
        ''' Removing before adding keeps exactly one subscription. Without it, every slide would add
        ''' another handler and one Tick would advance several slides.
        ''' </summary>
        Private Sub IniciarTimerVisualizacion(
            ByVal temporizador As Timer,
            ByVal evento As EventHandler
            )

            'Definimos el manejador de evento
            RemoveHandler temporizador.Tick, evento
            AddHandler temporizador.Tick, evento

            'Activamos el timer, el cual disparará el paso a la siguiente imagen en n milisegundos.
            temporizador.Start()

        End Sub

        ''' <summary>
        ''' The timer acts as the cutoff for the clip. Its Tick handler is the same
        ''' MostrarSiguienteImagen used for images.
        ''' </summary>
        Private Sub ReproducirVideo(
            ByVal slide As DsSegundaPantalla.SegundaPantallaPresentacionRow,
            ByVal temporizador As Timer,
            ByVal evento As EventHandler
            )

            'Lo indicamos para poder detectar el final del archivo.
            Me.reproductor.uiMode = "none"

            'Lo preparamos.
            Me.reproductor.URL = PresentationPlayer.devolverRutaImagen(slide)

            'Asignamos el manejador de eventos.
            RemoveHandler temporizador.Tick, evento
            AddHandler temporizador.Tick, evento

            'Comprobamos la duración de la animación
            temporizador.Interval = Me.devolverMilisegundosParaFinalizarSiguienteImagen(slide)

            If temporizador.Interval > 0 Then
                'Iniciamos la reproducción del vídeo.
                Me.reproductor.Ctlcontrols.play()

                'e indicamos el tiempo que se ha de reproducir.
                temporizador.Start()
            End If

        End Sub

        Private Sub CambiarVisibilidadImagen(
        ByVal pictureBoxImagen As PictureBox,
        ByVal visible As Boolean
        )

            Dim posicionActual As Integer

            'Si la imagen ya no es visible
            If pictureBoxImagen.Image Is Nothing Then

                'Obtenemos la imagen que tenía asociada (recordemos que la imagen
                'se encontraba almacenada en la tag)
                Dim tag = Convert.ToString(pictureBoxImagen.Tag)

                'Obtenemos el ID del slide y la posición visualizada a partir del tag. Lo hacemos
                'tratando el guión bajo como separador.
                Dim idDatos = Split(tag, "_")
                ' Tag holds the slide id before the first underscore, e.g. "42_3" gives 42. An
                ' empty or non-numeric Tag throws here.
                Dim idImagen = Convert.ToInt64(idDatos(0))

                'Mostraba un slide normal, por lo que la imagen que ha de mostrar
                'es en la que ha definido su ubicación.
                Dim slide = CType(Me.DsDatosSegundaPantalla.SegundaPantallaPresentacion.Select("Linea = " & idImagen).FirstOrDefault(), DsSegundaPantalla.SegundaPantallaPresentacionRow)

                'Si tenía alguna imagen, la mostramos.
                If Not slide Is Nothing Then
                    posicionActual = slide.Orden
                    Dim imagen = Me.PrepararImagen(slide)

                    Me.CambiarImagenPictureBox(imagen, posicionActual)

                Else

                    ' Slide not found: the stand-by position is cleared instead.
                    Me.CambiarImagenPictureBox(Nothing, ParametrosInformes.Instancia.PosicionImagenSegundaPantallaStandBy())

                End If

                'Traemos al frente la imagen.
                pictureBoxImagen.BringToFront()

            Else

                'La ocultamos
                pictureBoxImagen.Image = Nothing

                'Llevamos atrás la imagen, puesto que a lo mejor, existía más de una imagen.
                pictureBoxImagen.SendToBack()

            End If


        End Sub

        Private Sub Cambio(
        ByVal sender As Object,
        ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent)

            ' Play state 1 is Stopped in Windows Media Player. The player is hidden and closed
            ' before moving on to the next slide.
            If e.newState = 1 Then

                'Ocultamos el reproductor.
                Me.VisibleReproduccion(0)
                reproductor.close()
                Me.MostrarSiguienteImagen()
            End If

        End Sub

        ''' <summary>
        ''' Shows the slide's image in the player's PictureBox and tags it "Linea_Orden", the form
        ''' CambiarVisibilidadImagen reads back to find the slide again.
        ''' </summary>
        Private Sub Mostrar(ByVal slide As DsSegundaPantalla.SegundaPantallaPresentacionRow)
            Dim posicion = If(slide.IsOrdenNull, 0, CInt(slide.Orden))

            Me.CambiarImagenPictureBox(Me.PrepararImagen(slide), posicion)
            Me.PictureBox.Tag = slide.Linea & "_" & posicion
        End Sub

        ''' <summary>
        ''' The slide's file as an image, turned by its Orientacion (0, 90, 180 or 270 degrees as the
        ''' settings grid offers them). Nothing when the file is missing. The file is read into a copy
        ''' so it stays free to be replaced from the settings screen.
        ''' </summary>
        Private Function PrepararImagen(ByVal slide As DsSegundaPantalla.SegundaPantallaPresentacionRow) As Image
            Dim ruta = PresentationPlayer.devolverRutaImagen(slide)
            If ruta = "" OrElse Not IO.File.Exists(ruta) Then Return Nothing

            Dim imagen As Image
            Using original = Image.FromFile(ruta)
                imagen = New Bitmap(original)
            End Using

            Select Case If(slide.IsNull(slide.Table.Columns("Orientacion")), 0, slide.Orientacion)
                Case 1
                    imagen.RotateFlip(RotateFlipType.Rotate90FlipNone)
                Case 2
                    imagen.RotateFlip(RotateFlipType.Rotate180FlipNone)
                Case 3
                    imagen.RotateFlip(RotateFlipType.Rotate270FlipNone)
            End Select

            Return imagen
        End Function

        ''' <summary>
        ''' Puts the image in the player's one PictureBox (Nothing clears it) and releases the image it
        ''' replaces. The position only names the slot: the tag set by Mostrar carries it.
        ''' </summary>
        Private Sub CambiarImagenPictureBox(ByVal imagen As Image, ByVal posicion As Integer)
            Dim anterior = Me.PictureBox.Image

            Me.PictureBox.Image = imagen

            If Not anterior Is Nothing AndAlso Not anterior Is imagen Then anterior.Dispose()
        End Sub

        ''' <summary>
        ''' The slide's file path (Ruta), or "" when it has none.
        ''' </summary>
        Private Shared Function devolverRutaImagen(ByVal slide As DsSegundaPantalla.SegundaPantallaPresentacionRow) As String
            Return If(slide.IsNull(slide.Table.Columns("Ruta")), "", slide.Ruta)
        End Function

        ''' <summary>
        ''' How long a video slide plays before the next one: its TiempoMostrado in milliseconds, or the
        ''' same 3000 ms an image without a time gets.
        ''' </summary>
        Private Function devolverMilisegundosParaFinalizarSiguienteImagen(ByVal slide As DsSegundaPantalla.SegundaPantallaPresentacionRow) As Integer
            Dim milisegundos = If(slide.IsTiempoMostradoNull, 0, CInt(slide.TiempoMostrado * 1000))

            Return If(milisegundos <> 0, milisegundos, 3000)
        End Function

        Private Shared Function EsModoReproduccion(ByVal modo As DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum,
                                                   ByVal modoBuscado As DsSegundaPantalla.SegundaPantallaPresentacionModoReproduccionEnum) As Boolean
            Return modo = modoBuscado
        End Function

#End Region

    End Class

#End Region

End Class
