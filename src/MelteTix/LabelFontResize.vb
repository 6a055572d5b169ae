Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Public Class LabelFontResize
    Sub New()
        InitializeComponent()
        DoubleBuffered = True
        MinimumSize = New Size(10, 10)
    End Sub
    Private mSzTexto As SizeF
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            MyBase.Text = value
            Using oGM As Graphics = CreateGraphics()
                mSzTexto = oGM.MeasureString(Text, Font) ' al sobrecargar esta propiedad, podemos acceder al tamaño del texto sin redibujarlo
            End Using
            Invalidate()
        End Set
    End Property
    Public Sub ReestablecerSize() ' para usar solo en tiempo de diseño, al redimensionar en ejecución se resetea la visualización diseñada
        Size = New Size(CInt(Math.Ceiling(mSzTexto.Width)) + Padding.Horizontal, CInt(Math.Ceiling(mSzTexto.Height)) + Padding.Vertical) ' si enderezamos la fuente en modo diseño, hay que redimensionarla al texto para que no quede cortado
        Invalidate()
    End Sub
    Protected Overrides Sub OnFontChanged(e As EventArgs)
        MyBase.OnFontChanged(e)
        Using oGM As Graphics = CreateGraphics()
            mSzTexto = oGM.MeasureString(Text, Font) ' si cambiamos el tipo de letra o tamaño, se redimensiona el texto
        End Using
        ReestablecerSize()
    End Sub
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim oG As Graphics = e.Graphics
        oG.SmoothingMode = SmoothingMode.AntiAlias
        oG.Clear(BackColor)
        If mSzTexto.Width > 0 AndAlso mSzTexto.Height > 0 Then oG.ScaleTransform((Width - Padding.Horizontal) / mSzTexto.Width, (Height - Padding.Vertical) / mSzTexto.Height) ' ajustamos la escala del graphics para que el texto quepa en el rectángulo
        Dim oSB As New SolidBrush(ForeColor)
        oG.DrawString(Text, Font, oSB, New Point(Padding.Left, Padding.Top))
        oSB.Dispose()
    End Sub

End Class
