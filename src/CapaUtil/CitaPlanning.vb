' Holds one planning appointment as two grid points, three text lines and a blocking flag, all
' read-only after construction. The properties expose each point's X as a resource code and Y as
' an interval code, so an appointment runs from the initial to the final resource and interval. A
' start point of (0,0) marks an empty appointment, which EsCitaVacia reports.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Math

Public Class CitaPlanning
    Private mPuntoIni As Point
    Private mPuntoFin As Point
    Private mTexto1 As String
    Private mTexto2 As String
    Private mTexto3 As String
    Private mCitaDeBloqueo As Boolean
    Public Sub New()

        mPuntoIni = New Point(0, 0)
        mPuntoFin = New Point(0, 0)
        mTexto1 = ""
        mTexto2 = ""
        mTexto3 = ""
        mCitaDeBloqueo = False

    End Sub


    ''' <summary>
    ''' Texts default to empty and the flag to False. Unlike the full constructor, this one keeps
    ''' the points even when the start is (0,0).
    ''' </summary>
    Public Sub New(ByVal PuntoIni As Point, ByVal PuntoFin As Point)

        mPuntoIni = PuntoIni
        mPuntoFin = PuntoFin
        mTexto1 = ""
        mTexto2 = ""
        mTexto3 = ""
        mCitaDeBloqueo = False

    End Sub

    Public Sub New(ByVal PuntoIni As Point, ByVal PuntoFin As Point, ByVal Texto1 As String, ByVal Texto2 As String, ByVal Texto3 As String, ByVal CitadeBloqueo As Boolean)

        ' Starts from the empty defaults and copies the arguments only when the start point is not
        ' (0,0). For an empty start, every other argument is ignored.
        Me.New()
        If Not PuntoIni.IsEmpty Then
            mPuntoIni = PuntoIni
            mPuntoFin = PuntoFin
            mTexto1 = Texto1
            mTexto2 = Texto2
            mTexto3 = Texto3
            mCitaDeBloqueo = CitadeBloqueo

        End If

    End Sub

    Public ReadOnly Property EsCitaVacia() As Boolean
        Get
            ' Point.IsEmpty is true only when X and Y are both 0, so an appointment starting at
            ' resource 0, interval 0 also reads as empty.
            Return mPuntoIni.IsEmpty
        End Get
    End Property

    Public ReadOnly Property CitaDeBloqueo() As Boolean
        Get

            Return mCitaDeBloqueo

        End Get
    End Property

    Public ReadOnly Property CodRecursoInicial() As Integer
        Get
            Return mPuntoIni.X
        End Get
    End Property

    Public ReadOnly Property CodRecursoFinal() As Integer
        Get
            Return mPuntoFin.X
        End Get
    End Property

    Public ReadOnly Property CodIntervaloInicial() As Integer
        Get
            Return mPuntoIni.Y
        End Get
    End Property

    Public ReadOnly Property CodIntervaloFinal() As Integer
        Get
            Return mPuntoFin.Y
        End Get
    End Property

    Public ReadOnly Property Texto1() As String
        Get
            Return mTexto1
        End Get

    End Property

    Public ReadOnly Property Texto2() As String
        Get
            Return mTexto2
        End Get
    End Property

    Public ReadOnly Property Texto3() As String
        Get
            Return mTexto3
        End Get
    End Property

End Class
