''' <summary>
''' Holds two point lists set from outside through write-only properties, plus a label and a picture
''' box. It raises PointChanged with itself, a position and a distance, using the
''' PointChangedHandler delegate.
''' </summary>
Public Class PointTracker
    Private lbl As Windows.Forms.Label
    Private ficheroPunto As Windows.Forms.PictureBox
    Private widthPicPuntosAlojados As System.Drawing.Size
    Private puntos As System.Collections.Generic.List(Of Drawing.Point)
    Private puntosAlojados As System.Collections.Generic.List(Of Drawing.Point)
    Private manejadorPunto As PointChangedHandler
    Private indicePunto As Int32
    Private distanciaViewPunto As Int32

    Public Event PointChanged As PointChangedHandler

    ''' <summary>
    ''' Keeps a reference to the caller's list rather than a copy, so later changes the caller makes
    ''' are seen here.
    ''' </summary>
    Public WriteOnly Property SourcePoints() As System.Collections.Generic.List(Of Drawing.Point)
        Set(ByVal value As System.Collections.Generic.List(Of Drawing.Point))
            Me.puntos = value
        End Set
    End Property
    Public WriteOnly Property TargetPoints() As System.Collections.Generic.List(Of Drawing.Point)
        Set(ByVal value As System.Collections.Generic.List(Of Drawing.Point))
            Me.puntosAlojados = value
        End Set

    End Property
    ''' <summary>
    ''' Auto-implemented and read-only, so only this class can set it.
    ''' </summary>
    Public ReadOnly Property CurrentIndex As Int32

    Public Delegate Sub PointChangedHandler(ByVal objGiro As PointTracker, ByVal lugarPunto As Integer, ByVal distanciaViewPunto As Integer)

End Class
