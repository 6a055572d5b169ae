''' <summary>
''' Holds the state of an explosion animation: a point exposed as CurrentCenter, a size, a
''' rectangle, several flags, a form and picture box, a list of PointTracker objects and a refresh
''' time. Callers can assign the public OnStarted and OnFinished actions.
''' </summary>
Public Class ExplosionAnimator
    Private ObjetoEntrada As Point
    Private anchoPuntos As Integer
    Private sizeVar As Size
    Private rectanguloObjeto As Rectangle
    Private int_Controlador As Boolean
    Private dibujando As Boolean
    Private controlCerrarTransaccion As Boolean
    Private objfEsperas As System.Windows.Forms.Form
    Private objPictureBox As Windows.Forms.PictureBox
    Private Lista As Generic.List(Of PointTracker)
    Private tamPicBox As Size
    Private refreshTime As Integer
    Public OnStarted As Action
    Public OnFinished As Action
    ''' <summary>
    ''' The integer Point field widens to PointF, so the returned coordinates are whole numbers.
    ''' </summary>
    Public ReadOnly Property CurrentCenter() As PointF
        Get
            Return Me.ObjetoEntrada
        End Get
    End Property
    Public Class ExplosionSettings
        Private posTrace As New Integer
        Private tipoExplosion As CapaUtil.zModTipos.enumTipoExplosion
        Private posActual As Integer
        Private tipo As CapaUtil.zModTipos.enumTipoExplosion
    End Class

End Class
