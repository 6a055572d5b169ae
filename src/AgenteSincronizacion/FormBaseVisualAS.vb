Imports System.Drawing.Drawing2D

''' <summary>
''' Formulario base para generar el Look And Feel de la aplicación
''' </summary>
Public Class FormBaseVisualAS

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        'MODIFICACION GENERACION DE FORMULARIOS PARA PORTABLES
        Me.Region = RegionFormRedondeado(Me.Size)
    End Sub


#Region "PROTECTED"

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        ' The size set by a derived form's designer is only final by load time, so the region
        ' built in the constructor is rebuilt here.
        Me.Region = RegionFormRedondeado(Me.Size)
    End Sub

    Protected Function RegionFormRedondeado(ByVal sz As Size) As Region 'Recibe el ancho y el alto del formulario
        ' A radius of 6 gives 12×12 arc boxes at each corner.
        Using pathForma As GraphicsPath = PathRectanguloRedondeado(New Rectangle(Point.Empty, sz), 6)
            Return New Region(pathForma)
        End Using
    End Function

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        Me.Region = RegionFormRedondeado(Me.Size)
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        ' Antialiasing must be set before the base class paints, or it has no effect on that
        ' paint.
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        MyBase.OnPaintBackground(e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        MyBase.OnPaint(e)
    End Sub

    'Recibe un rectángulo y el valor de radio de las esquinas y genera un GraphicsPath que representa la ruta gráfica
    Protected Function PathRectanguloRedondeado(ByVal rect As Rectangle, ByVal radio As Integer) As GraphicsPath
        ' A radius of zero or less would give empty arc boxes, so a plain rectangle is returned.
        If radio <= 0 Then
            Dim PAT As New GraphicsPath() : PAT.AddRectangle(rect) : Return PAT
        End If

        'La curva abarca dos veces el radio porque nos interesa crear una ruta gráfica con rct esquinas curvadas
        Dim radioCurva As Integer = 2 * radio

        'Creamos el rectángulo que definirá la esquina superior-izquierda
        Dim EsquinaActual As New Rectangle(rect.Location, New Size(radioCurva, radioCurva))

        Dim pathRect As New GraphicsPath

        'Dibujamos la esquina superior-izquierda
        pathRect.AddArc(EsquinaActual, 180, 90)

        'Rotamos el rectángulo 90 grados
        EsquinaActual.X = rect.Right - radioCurva

        'Dibujamos la esquina superior-derecha
        pathRect.AddArc(EsquinaActual, 270, 90)

        'Rotamos el rectángulo 90 grados
        EsquinaActual.Y = rect.Bottom - radioCurva

        'Dibujamos la esquina inferior-derecha
        pathRect.AddArc(EsquinaActual, 0, 90)

        'Rotamos el rectángulo 90 grados
        EsquinaActual.X = rect.Left

        'Dibujamos la esquina inferior-izquierda
        pathRect.AddArc(EsquinaActual, 90, 90)

        'Cerramos la ruta
        pathRect.CloseFigure()
        Return pathRect
    End Function
#End Region
End Class
