Imports CapaUtil

' The turn display's slide show (not among the files), from its callers: it shows the
' presentation's rows in their Orden, images (TipoElemento 0) in the picture box and videos
' (TipoElemento 1) in the player, each for its TiempoMostrado seconds, round and round.
' Pausa stops it while a turn is shown and Reanudar goes on with the next one.
Public Class ClsGestorPresentacion
    Implements IDisposable

    Private ReadOnly Reproductor As AxWMPLib.AxWindowsMediaPlayer
    Private ReadOnly Imagen As PictureBox
    Private ReadOnly Ds As DsSegundaPantalla
    Private ReadOnly Log As ILog
    Private WithEvents Temporizador As New Timer
    Private Posicion As Integer = -1

    Public Sub New(reproductor As AxWMPLib.AxWindowsMediaPlayer, imagen As PictureBox, ds As DsSegundaPantalla, log As ILog)
        Me.Reproductor = reproductor
        Me.Imagen = imagen
        Me.Ds = ds
        Me.Log = log
    End Sub

    Public Sub IniciarPresentacion()
        Posicion = -1
        MostrarSiguiente()
    End Sub

    Public Sub Pausa()
        Temporizador.Enabled = False
        Reproductor.Ctlcontrols.pause()
    End Sub

    Public Sub Reanudar()
        MostrarSiguiente()
    End Sub

    Private Sub Temporizador_Tick(sender As Object, e As EventArgs) Handles Temporizador.Tick
        MostrarSiguiente()
    End Sub

    Private Sub MostrarSiguiente()
        Temporizador.Enabled = False
        Dim filas = Ds.SegundaPantallaPresentacion.Select("", "Orden")
        If filas.Length = 0 Then Exit Sub
        Posicion = (Posicion + 1) Mod filas.Length
        Dim fila = CType(filas(Posicion), DsSegundaPantalla.SegundaPantallaPresentacionRow)
        Try
            If fila.TipoElemento = 1 Then
                Imagen.Visible = False
                Reproductor.Visible = True
                Reproductor.URL = fila.Ruta
                Reproductor.Ctlcontrols.play()
            Else
                Reproductor.Ctlcontrols.stop()
                Reproductor.Visible = False
                Imagen.Image = Image.FromFile(fila.Ruta)
                Imagen.SizeMode = PictureBoxSizeMode.Zoom
                Imagen.Visible = True
            End If
        Catch ex As Exception
            Log.AnyadirMensaje("Presentación: no se puede mostrar " & fila.Ruta & " -> " & ex.Message)
        End Try
        Temporizador.Interval = CInt(Math.Max(1, fila.TiempoMostrado) * 1000)
        Temporizador.Enabled = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Temporizador.Dispose()
        Reproductor.Ctlcontrols.stop()
    End Sub

End Class
