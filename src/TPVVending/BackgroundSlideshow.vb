' Holds the state of a screen background: a Windows Forms timer, a picture box, a Windows Media
' Player control, a queue of rows from the terminal's background table and two lists of file
' names. Dispose disposes the timer and stops the player, each only when it has been set.
Option Explicit On
Option Strict On
Imports CapaDatos
Imports CapaUtil

Partial Public Class BackgroundSlideshow
    Implements IDisposable

    Private WithEvents TimerCambioImagen As System.Windows.Forms.Timer
    Private pbFondoPantalla As System.Windows.Forms.PictureBox
    Private WithEvents wmVideos As AxWMPLib.AxWindowsMediaPlayer
    Private mColaVideos As Queue(Of DsConfig_Vending.Config_Vending_FondoPantallaRow)
    Private dtFondoPantalla As DsConfig_Vending.Config_Vending_FondoPantallaDataTable
    Private mLog As ILog
    Private juegoArchivos As List(Of String)
    Private juegoArchivosBarras As List(Of String)
    Private reproduciendoPublicidad As Boolean


#Region " Enumerados "

    ''' <summary>
    ''' Undefined is 0, so it is the value any field of this type has before it is assigned.
    ''' </summary>
    Public Enum PlaybackState As Integer

        Undefined = 0
        Stopped = 1
        Paused = 2
        Playing = 3

    End Enum

#End Region

    Public Sub Dispose() Implements IDisposable.Dispose
        If TimerCambioImagen IsNot Nothing Then TimerCambioImagen.Dispose()
        If wmVideos IsNot Nothing Then wmVideos.Ctlcontrols.stop()
    End Sub

End Class
