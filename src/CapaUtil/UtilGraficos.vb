Imports System.Drawing.Drawing2D

''' <summary>
''' Builds GraphicsPath outlines for custom painting. Each call returns a new path, which the caller
''' owns and must dispose.
''' </summary>
Public Class UtilGraficos

    ''' <summary>
    ''' Each Padding side sets one corner, clockwise from the top-left: Left is top-left, Top is
    ''' top-right, Right is bottom-right and Bottom is bottom-left. The value is the arc box size,
    ''' so 10 gives a corner of radius 5.
    ''' </summary>
    Public Shared Function damePathconPadding(ByVal rc As Rectangle, ByVal radios As Padding) As GraphicsPath
        'Creo el path
        Dim gr As New Drawing2D.GraphicsPath
        If radios.Left = 0 Then gr.AddLine(rc.X, rc.Y, rc.X, rc.Y) Else gr.AddArc(rc.X, rc.Y, radios.Left, radios.Left, 180, 90)
        If radios.Top = 0 Then gr.AddLine(rc.X + rc.Width, rc.Y, rc.X + rc.Width, rc.Y) Else gr.AddArc(rc.X + rc.Width - radios.Top, rc.Y, radios.Top, radios.Top, 270, 90)
        If radios.Right = 0 Then gr.AddLine(rc.X + rc.Width, rc.Y + rc.Height, rc.X + rc.Width, rc.Y + rc.Height) Else gr.AddArc(rc.X + rc.Width - radios.Right, rc.Y + rc.Height - radios.Right, radios.Right, radios.Right, 0, 90)
        If radios.Bottom = 0 Then gr.AddLine(rc.X, rc.Y + rc.Height, rc.X, rc.Y + rc.Height) Else gr.AddArc(rc.X, rc.Y + rc.Height - radios.Bottom, radios.Bottom, radios.Bottom, 90, 90)
        gr.CloseFigure()
        Return gr
    End Function

    ''' <summary>
    ''' Devuelve el path correspondiente al rectángulo que me pasan por parámetro incluyendi esquinas curvas con cierto radio. El radio no puede ser mayor que la propia altura menos 2
    ''' </summary>
    ''' <param name="rc"></param>
    ''' <param name="Radio"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function damePath(ByVal rc As Rectangle, ByVal Radio As Integer) As GraphicsPath
        ' Rounds toward zero to an even box size, so the corner radius (half of it) is a whole
        ' number.
        Radio = Radio - Radio Mod 2 : 'Por ejemplo radio 7 are 6
        ' Height is made even before the cap below, so a capped Radio also stays even.
        rc.Height = rc.Height - rc.Height Mod 2 'Para tener altura par
        If Radio > rc.Height Then Radio = rc.Height

        Dim path As New GraphicsPath
        If Radio = 0 Then 'No hay esquinas redondeadas
            Dim fig(4) As Point
            fig(0) = rc.Location
            fig(1) = New Point(rc.Right, rc.Y)
            fig(2) = New Point(rc.Right, rc.Bottom)
            fig(3) = New Point(rc.X, rc.Bottom)
            fig(4) = rc.Location
            path.AddLines(fig)
        Else
            path.AddArc(rc.X, rc.Y, Radio, Radio, 180, 90)
            ' The right-side arcs end at X+Width-1. For example, X=0, Width=100 and Radio=10 give
            ' a box spanning 89 to 99.
            path.AddArc(rc.X + rc.Width - 1 - Radio, rc.Y, Radio, Radio, 270, 90)
            path.AddArc(rc.X + rc.Width - 1 - Radio, rc.Y + rc.Height - 1 - Radio, Radio, Radio, 0, 90)
            path.AddArc(rc.X, rc.Y + rc.Height - 1 - Radio, Radio, Radio, 90, 90)
        End If
        path.CloseFigure()
        Return path
    End Function

    Public Shared Function dameMedioPath(ByVal rc As Rectangle, ByVal Radio As Integer) As GraphicsPath
        Radio = Radio - Radio Mod 2 : 'Por ejemplo radio 7 are 6
        rc.Height = rc.Height - rc.Height Mod 2 'Para tener altura par
        If Radio > rc.Height Then Radio = rc.Height

        Dim path As New GraphicsPath
        If Radio = 0 Then 'No hay esquinas redondeadas
            'Estos puntos son los del borde inferior,el izq, el superior y el derecho
            Dim fig(3) As Point
            fig(0) = New Point(rc.X, rc.Bottom)
            fig(1) = rc.Location
            fig(2) = New Point(rc.Right, rc.Y)
            fig(3) = New Point(rc.Right, rc.Bottom)
            path.AddLines(fig)
        Else
            ' The side lines stop Radio above rc.Bottom. Each arc is joined by a straight line to
            ' the previous end point, so a short segment runs from Y+Radio to the arc start at
            ' Y+Radio/2.
            path.AddLine(rc.X, rc.Bottom - Radio, rc.X, rc.Y + Radio) 'Linea izq
            path.AddArc(rc.X, rc.Y, Radio, Radio, 180, 90) 'Arco sup izq
            path.AddArc(rc.X + rc.Width - Radio, rc.Y, Radio, Radio, 270, 90) 'Arco superior derecho
            path.AddLine(rc.Right, rc.Y + Radio, rc.Right, rc.Bottom - Radio) 'Linea derecha
        End If
        ' The figure is left open, so stroking it draws no bottom edge.
        Return path
    End Function

    ''' <summary>
    ''' Radii come in the order top-right, top-left, bottom-left, bottom-right. Neither the height
    ''' nor the radii are capped. A zero radius skips its arc, so the two edges meet at the corner.
    ''' </summary>
    Public Shared Function damePath(ByVal rc As Rectangle, ByVal RadioSupDer As Integer, ByVal RadioSupIzq As Integer, ByVal RadioInfIzq As Integer, ByVal RadioInfDer As Integer) As GraphicsPath
        RadioSupDer = RadioSupDer - RadioSupDer Mod 2
        RadioSupIzq = RadioSupIzq - RadioSupIzq Mod 2
        RadioInfIzq = RadioInfIzq - RadioInfIzq Mod 2
        RadioInfDer = RadioInfDer - RadioInfDer Mod 2

        Dim path As New GraphicsPath
        path.AddLine(rc.X + RadioSupIzq, rc.Y, rc.Right - RadioSupDer, rc.Y) 'Línea superior
        If RadioSupDer > 0 Then path.AddArc(rc.Right - RadioSupDer, rc.Y, RadioSupDer, RadioSupDer, 270, 90)

        path.AddLine(rc.Right, rc.Top + RadioSupDer, rc.Right, rc.Bottom - RadioInfDer) 'Línea derecha
        If RadioInfDer > 0 Then path.AddArc(rc.Right - RadioInfDer, rc.Bottom - RadioInfDer, RadioInfDer, RadioInfDer, 0, 90) 'Arco inferior derecha

        path.AddLine(rc.Right - RadioInfDer, rc.Bottom, rc.X + RadioInfIzq, rc.Bottom) 'Linea Inferor
        If RadioInfIzq > 0 Then path.AddArc(rc.X, rc.Bottom - RadioInfIzq, RadioInfIzq, RadioInfIzq, 90, 90) 'Arco inferior izquierda

        path.AddLine(rc.X, rc.Bottom - RadioInfIzq, rc.X, rc.Y + RadioSupIzq) 'Línea izquierda
        If RadioSupIzq > 0 Then path.AddArc(rc.X, rc.Y, RadioSupIzq, RadioSupIzq, 180, 90) 'Arco superior izquierda

        path.CloseFigure()
        Return path
    End Function

    Public Shared Function damePathReflejo(ByVal rc As Rectangle, ByVal Radio As Integer, ByVal hReflejo As Single, ByVal wReflejo As Single) As GraphicsPath
        ' Radius is never below 2, so the top corners are always rounded.
        Radio = Radio - Radio Mod 2 'Por ejemplo radio 7 are 6
        If Radio <= 0 Then Radio = 2
        rc.Height = rc.Height - rc.Height Mod 2 'Para tener altura par
        Dim hArco As Integer = 3 * rc.Height

        'AÑADIMOS ESQUINAS CURVAS QUE NO CONTEMPLA LA RUTINA DE GeneraPath
        Dim mPath As New GraphicsPath
        mPath.AddArc(rc.X, rc.Y, Radio, Radio, 180, 90) 'ARCO SUPERIOR IZQ
        mPath.AddArc(rc.X + rc.Width - Radio, rc.Y, Radio, Radio, 270, 90) 'ARCO SUPERIOR DERECHO

        'CREAMOS REFLEJO
        mPath.AddArc(rc.X - (wReflejo - 1) / 2 * rc.Width, rc.Y - hArco + CInt(Fix(hReflejo * rc.Height)), wReflejo * rc.Width, hArco, 0, 180) 'REFLEJO
        mPath.CloseFigure()
        Return mPath
    End Function

    Public Shared Function damePathReflejoBueno(ByVal rcBtn As Rectangle, ByVal RadioEsquinas As Integer, ByVal ProfundidadReflejo As Single, ByVal wReflejo As Single, ByVal hReflejo As Single) As GraphicsPath
        ' The ellipse bottom sits px below the top. Depth 0 gives RadioEsquinas and depth 1 gives
        ' the full height; Height 40, radius 10 and depth 0.5 give 25.
        Dim px As Integer = CInt(ProfundidadReflejo * (rcBtn.Height - RadioEsquinas)) + RadioEsquinas
        ' Implicit Single-to-Integer conversions here and below round to the nearest value rather
        ' than truncating.
        Dim alturaElipse As Integer = hReflejo * rcBtn.Height
        Dim anchoElipse As Integer = wReflejo * rcBtn.Width
        Dim x As Integer = rcBtn.X + rcBtn.Width / 2 - anchoElipse / 2
        Dim y As Integer = rcBtn.Y + px - alturaElipse
        Dim rcElipse As New Rectangle(x, y, anchoElipse, alturaElipse)
        Dim mPath As New GraphicsPath
        'Dibujo el path del boton y el reflejo
        mPath.AddArc(rcBtn.X, rcBtn.Y, RadioEsquinas, RadioEsquinas, 180, 90) 'ARCO SUPERIOR IZQ
        mPath.AddArc(rcBtn.X + rcBtn.Width - RadioEsquinas, rcBtn.Y, RadioEsquinas, RadioEsquinas, 270, 90) 'ARCO SUPERIOR DERECHO

        'Tengo que tener en cuenta que si hady esquinas rerondeads , para pintar el arco tengo que saber donde corta la elipse con las esuinas redondeada
        'Dos lineas de las de arriba
        'La linea se puede calcular con la cuacion de una elipse x^2/a^2+y^2/b^2=1;a=anchoelipse/2 b=altura de la elipse/2;x^2/a^2=1-y^2/b^2;x d=b/2*raizc(1-y^2/b^2)); 
        'considerando que i=arcotg(x/y); y es la altura d la elipse,xa saber x doy un valor y=a donde corta a=y de x el angulo i sera arcotg(a/y)*180/pi, para saberi 
        'los ángulos de inicio y final los sumo y resto al angulo calculado i
        Dim x1 As Single = rcBtn.Width / 2
        ' This is the distance below the ellipse centre where its half-width equals half the
        ' button width. wReflejo must be above 1; otherwise the Sqrt argument is negative and the
        ' result is NaN.
        Dim y1 As Single = ((rcElipse.Height / 2) * Math.Sqrt(1 - ((rcBtn.Width / rcElipse.Width) ^ 2)))
        Dim angulo As Single = (CSng(Math.Atan(x1 / y1)) * 180) / Math.PI
        ' The sweep is centred on 90 degrees, so its ends fall on the button's left and right
        ' edges.
        mPath.AddArc(rcElipse, 90 - angulo, 2 * angulo) 'REFLEJO
        mPath.CloseFigure()
        Return mPath
    End Function

    ''' <summary>
    ''' Here the left radius comes before the right one, the reverse of the five-argument damePath.
    ''' </summary>
    Public Shared Function damePathReflejo(ByVal rc As Rectangle, ByVal RadioSupIzq As Integer, ByVal RadioSupDer As Integer, ByVal hReflejo As Single, ByVal wReflejo As Single) As GraphicsPath
        RadioSupIzq = RadioSupIzq - RadioSupIzq Mod 2
        RadioSupDer = RadioSupDer - RadioSupDer Mod 2
        If RadioSupIzq <= 0 Then RadioSupIzq = 2
        If RadioSupDer <= 0 Then RadioSupDer = 2
        rc.Height = rc.Height - rc.Height Mod 2 'Para tener altura par
        Dim hArco As Integer = 3 * rc.Height

        'AÑADIMOS ESQUINAS CURVAS QUE NO CONTEMPLA LA RUTINA DE GeneraPath
        Dim mPath As New GraphicsPath
        mPath.AddArc(rc.X, rc.Y, RadioSupIzq, RadioSupIzq, 180, 90) 'ARCO SUPERIOR IZQ
        mPath.AddArc(rc.Right - RadioSupDer, rc.Y, RadioSupDer, RadioSupDer, 270, 90) 'ARCO SUPERIOR DERECHO

        'CREAMOS REFLEJO
        mPath.AddArc(rc.X - (wReflejo - 1) / 2 * rc.Width, rc.Y - hArco + CInt(Fix(hReflejo * rc.Height)), wReflejo * rc.Width, hArco, 0, 180) 'REFLEJO
        mPath.CloseFigure()
        damePathReflejo = mPath
    End Function

End Class
