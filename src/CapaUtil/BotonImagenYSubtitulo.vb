Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' Botón que muestra una imagen arriba y un subtítulo abajo.
''' </summary>
''' <remarks></remarks>
<DefaultEvent("Click")>
Public Class BotonImagenYSubtitulo
    Inherits Control
    ''' <summary>
    ''' Same double-buffered owner drawing as BotonTextoImagen, but BackColor is not made
    ''' transparent here; the style only allows a transparent BackColor to be set later. The 60×60
    ''' size replaces the designer size.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Size = New Size(60, 60)
        FontHeight = 16
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    Private mPulsado As Boolean = False
    Private mImagen As Image
    Private mSizeMode As PictureBoxSizeMode = PictureBoxSizeMode.Zoom
    Private mRutaImagen As String
    Private mImagenEscala As Single = 1

    ''' <summary>
    ''' Imagen del control
    ''' </summary>
    ''' <value>Imagen</value>
    ''' <returns>Imagen</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Icono del botón")>
    Public Property Imagen() As Image
        Get
            Return mImagen
        End Get
        Set(ByVal value As Image)
            mImagen = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Ruta del fichero que contiene la imagen del control.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Ruta del fichero que contiene la imagen del botón.")>
    <Bindable(True, BindingDirection.OneWay), DefaultValue("")>
    Public Property RutaImagen As String
        Get
            Return mRutaImagen
        End Get
        Set(ByVal value As String)
            mRutaImagen = value
            mImagen = zClsGraf.bCargarImagen(mRutaImagen)
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Cómo se coloca la imagen en el botón.
    ''' </summary>
    ''' <value>PictureBoxSizeMode</value>
    ''' <returns>PictureBoxSizeMode</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Especifica cómo se coloca la imagen")>
    Public Property SizeMode() As PictureBoxSizeMode
        Get
            Return mSizeMode
        End Get
        Set(ByVal value As PictureBoxSizeMode)
            mSizeMode = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Escala de la imagen (1 se queda igual, 0.5 se reduce a la mitad, etc.)
    ''' </summary>
    ''' <value>Single</value>
    ''' <returns>Single</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Escala de la imagen (1 se queda igual, 0.5 se reduce a la mitad, etc.)")>
    Public Property ImagenEscala() As Single
        Get
            Return mImagenEscala
        End Get
        Set(ByVal value As Single)
            mImagenEscala = value
            If DesignMode Then Refresh()
        End Set
    End Property

    ' Si cambiamos el BackColor, tenemos que repintar
    Protected Overrides Sub OnBackColorChanged(e As EventArgs)
        MyBase.OnBackColorChanged(e)
        If DesignMode Then Refresh()
    End Sub

    ' Si cambiamos el color del texto, repinta
    ''' <summary>
    ''' ForeColor del botón.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("ForeColor del botón.")>
    <RefreshProperties(RefreshProperties.Repaint)>
    Public Overrides Property ForeColor As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.ForeColor = value
            ' Design-time refresh only. At runtime the repaint comes from OnForeColorChanged,
            ' which the base setter raises when the value changes.
            If DesignMode Then Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Color OLE del texto del subtítulo.
    ''' </summary>
    ''' <value>Color OLE.</value>
    ''' <returns>Color OLE.</returns>
    ''' <remarks></remarks>
    <Category("Mireto"), Description("Color OLE del texto del subtítulo.")>
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True, BindingDirection.OneWay), DefaultValue("")>
    Public Overloads Property ForeColorOle As Integer
        Get
            Return ColorTranslator.ToOle(MyBase.ForeColor)
        End Get
        Set(ByVal value As Integer)
            ' Writing the base property still raises ForeColorChanged, and the Invalidate also
            ' covers an unchanged value.
            MyBase.ForeColor = ColorTranslator.FromOle(value)
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Texto que irá en el subtítulo
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <Bindable(True, BindingDirection.OneWay), DefaultValue("")>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
            Invalidate()
        End Set
    End Property

    ' Si cambiamos el texto, repinta
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If DesignMode Then Refresh()
    End Sub

    ' Pulsado
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        mPulsado = True
        Refresh()
    End Sub

    ' Despulsado
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        mPulsado = False
        Refresh()
        MyBase.OnMouseUp(e)
    End Sub

    ' Despulsado cuando se hace click
    Protected Overrides Sub OnClick(e As EventArgs)
        mPulsado = False
        Refresh()
        MyBase.OnClick(e)
    End Sub

    ' Si cambiamos el ForeColor, repinta
    Protected Overrides Sub OnForeColorChanged(e As EventArgs)
        MyBase.OnForeColorChanged(e)
        Refresh()
    End Sub
    ''' <summary>
    ''' Auto-property whose backing field _BorderStyle is read in OnPaint. Only FixedSingle draws
    ''' anything, and setting it requests no repaint.
    ''' </summary>
    Public Property BorderStyle As BorderStyle
    ' Método para dibujar el contorno cuando se vuelve a pintar el control
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        ' Inicialización de algunas de las variables que vamos a utilizar
        Dim gr As Graphics = e.Graphics
        gr.SmoothingMode = SmoothingMode.AntiAlias

        ' Rectángulo donde pintamos la imagen:
        Dim RectImagen As New Rectangle(0, 0, ClientSize.Width, ClientSize.Height)

        ' Pressed content shrinks to 80 %. The translation is scaled too, so on a 100×100 control
        ' everything spans 8 to 88 in each direction. No colour changes here.
        If mPulsado Then
            gr.ScaleTransform(0.8, 0.8)
            gr.TranslateTransform(ClientSize.Width * 0.1, ClientSize.Height * 0.1)
        End If

        If _BorderStyle = BorderStyle.FixedSingle Then
            Dim RectBorde As Rectangle = RectImagen
            ' DrawRectangle covers width + 1 pixels, so after the inset the size drops by one
            ' more. A 60×60 control gives (1, 1, 57, 57), an outline on pixels 1 to 58.
            RectBorde.Inflate(-1, -1)
            RectBorde.Height -= 1
            RectBorde.Width -= 1
            gr.DrawRectangle(Pens.Black, RectBorde)
        End If

        ' With Text Nothing, the comparison yields Nothing, which If treats as False.
        If Text?.Length > 0 Then
            Dim RectTexto As Rectangle = RectImagen
            ' The strip is one font line high at the bottom of the control, and the image gets the
            ' rest.
            RectTexto.Height = Font.Height
            RectTexto.Y = RectImagen.Bottom - RectTexto.Height
            Dim BrochaTexto As New SolidBrush(ForeColor)
            Dim FormatoTexto As New StringFormat()
            FormatoTexto.Alignment = StringAlignment.Center
            FormatoTexto.LineAlignment = StringAlignment.Center
            gr.DrawString(Text, Font, BrochaTexto, RectTexto, FormatoTexto)
            BrochaTexto.Dispose()
            FormatoTexto.Dispose()

            ' Quitamos el espacio que ha utilizado el texto del subtítulo
            ' del rectangulo donde pondremos la imagen
            RectImagen.Height -= RectTexto.Height
        End If

        ' There is no fallback image here. With mImagen Nothing, only the text and border are
        ' drawn.
        If Not mImagen Is Nothing Then
            ' Y ahora pintamos la imagen
            Dim SizeImagen As Size = Imagen.Size
            Dim RectDibujo As Rectangle = RectImagen
            RectDibujo.Height = CInt(RectDibujo.Height * mImagenEscala)
            RectDibujo.Width = CInt(RectDibujo.Width * mImagenEscala)
            If SizeMode = PictureBoxSizeMode.Zoom Then
                ' Preservamos la anchura
                Dim relacion As Double
                ' relacion is always height over width, so it is below 1 for a wide image and at
                ' least 1 for a tall one.
                If SizeImagen.Width > SizeImagen.Height Then
                    ' Ratio alto/ancho (> 1)
                    relacion = SizeImagen.Height / SizeImagen.Width
                Else
                    ' Ratio alto/ancho (>= 1)
                    relacion = SizeImagen.Height / SizeImagen.Width
                End If

                If RectDibujo.Width * relacion > RectDibujo.Height Then
                    RectDibujo.Width = CInt(RectDibujo.Height / relacion)
                Else
                    RectDibujo.Height = CInt(RectDibujo.Width * relacion)
                End If

                ' Centres within the area above the subtitle. Other SizeMode values leave the
                ' image stretched from the top-left corner.
                RectDibujo.Y += CInt((RectImagen.Height - RectDibujo.Height) / 2)
                RectDibujo.X += CInt((RectImagen.Width - RectDibujo.Width) / 2)
            End If

            gr.DrawImage(mImagen, RectDibujo)
        End If

    End Sub
End Class
