Public Class TellaNoPanelDegradado



#Region "Privado"
    Private mColorDegradado1 As System.Drawing.Color = System.Drawing.Color.FromArgb(212, 81, 0)
    Private mColorDegradado2 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 191, 87)
    Private mColorBorde As System.Drawing.Color = System.Drawing.Color.Black
    Private mTamanyoBorde As Integer = 0

    Private pImg As Point
    Private pImg2 As Point
    Private RectDegrad As Rectangle
    Private RectBorde As Rectangle

#End Region

#Region "Constantes"
    ' constantes del sistema a utilizar
    Private Const WM_SETREDRAW As Integer = &HB

#End Region

#Region "Eventos"
    ''' <summary>
    ''' El evento fue creado para informar cuándo el usuario o programador hace clic en la imagen central del usercontrol
    ''' </summary>
    Public Event ClickImagenCentral()

#End Region

#Region "Inicialización"
    Public Sub New()
        MyBase.New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Configuración de parámetros especiales de este usercontrol
        MyBase.SetStyle(ControlStyles.Opaque, True) 'Control opaco
        MyBase.SetStyle(ControlStyles.AllPaintingInWmPaint, True) 'Generará el evento Paint y no generará el evento PaintBackground (no se pinta)
        MyBase.SetStyle(ControlStyles.OptimizedDoubleBuffer, True) 'Para que no parpadee
        MyBase.SetStyle(ControlStyles.SupportsTransparentBackColor, False) 'No soporta colores translúcidos
        MyBase.SetStyle(ControlStyles.Selectable, False) 'No se puede "seleccionar" el panel del diseñador

    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        If MyBase.BackgroundImage IsNot Nothing Then
            Dim UserControlWidth As Integer = Me.Width
            Dim UserControlHeight As Integer = Me.Height


            Dim ImageWidth As Integer = MyBase.BackgroundImage.Width
            Dim ImageHeight As Integer = MyBase.BackgroundImage.Height

            Dim X As Integer = (UserControlWidth - ImageWidth) \ 2
            Dim Y As Integer = (UserControlHeight - ImageHeight) \ 2

            pImg = New Point(X, Y)
            pImg2 = New Point(X + ImageWidth, Y + ImageHeight)

        End If
        CalcularRectangulos()
        MyBase.OnResize(e)
    End Sub

    Protected Overrides Sub OnBackgroundImageChanged(ByVal e As System.EventArgs)
        If MyBase.BackgroundImage IsNot Nothing Then
            pImg = New Point((Me.Width - MyBase.BackgroundImage.Width) \ 2, (Me.Height - MyBase.BackgroundImage.Height) \ 2)
            pImg2 = New Point(pImg.X + MyBase.BackgroundImage.Width, pImg.Y + MyBase.BackgroundImage.Height)
        End If
        MyBase.OnBackgroundImageChanged(e)
    End Sub

#End Region

#Region "Propiedades Públicas del usercontrol"
    ''' <summary>
    ''' Color de inicio del degradado
    ''' </summary>
    Public Property ColorDegradado1() As System.Drawing.Color
        Get
            Return Me.mColorDegradado1
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.mColorDegradado1 = Value
            MyBase.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Color de fin del degradado
    ''' </summary>
    Public Property ColorDegradado2() As System.Drawing.Color
        Get
            Return Me.mColorDegradado2
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.mColorDegradado2 = Value
            MyBase.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Color del borde
    ''' </summary>
    Public Property ColorBorde() As System.Drawing.Color
        Get
            Return Me.mColorBorde
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.mColorBorde = Value
            MyBase.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Tamaño del borde
    ''' </summary>
    Public Property TamanyoBorde() As Integer
        Get
            Return Me.mTamanyoBorde
        End Get
        Set(ByVal Value As Integer)
            Me.mTamanyoBorde = Value
            CalcularRectangulos()
            MyBase.Invalidate()
        End Set
    End Property


#End Region

#Region "Pintado del UserControl"
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim gr As Graphics = e.Graphics
1:      If RectDegrad.Width = 0 OrElse RectDegrad.Height = 0 Then Exit Sub
2:      Dim br As New System.Drawing.Drawing2D.LinearGradientBrush(RectDegrad, Me.mColorDegradado1, Me.mColorDegradado2, Drawing2D.LinearGradientMode.Vertical)
3:      gr.FillRectangle(br, RectDegrad)
4:      If Me.BackgroundImage IsNot Nothing Then
5:          gr.DrawImageUnscaled(Me.BackgroundImage, pImg)
6:      End If
7:      If Me.mTamanyoBorde > 0 Then
8:          Using pen As New Pen(Me.mColorBorde, Me.mTamanyoBorde)
                gr.DrawRectangle(pen, RectBorde)
            End Using
9:      End If
10:     br.Dispose()
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        ' Sin pintar el background, ya que el método Paint es el único que se usa en este usercontrol.
        Exit Sub

    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim pClick As Point = e.Location

        If Me.BackgroundImage IsNot Nothing Then
            If (pClick.X >= pImg.X) AndAlso (pClick.X <= pImg2.X) Then
                If (pClick.Y >= pImg.Y) AndAlso (pClick.Y <= pImg2.Y) Then
                    ' Se ha hecho clic en el centro, en la zona donde está la imagen del UserControl
                    RaiseEvent ClickImagenCentral()
                End If
            End If
        End If
        MyBase.OnMouseDown(e)
    End Sub

#End Region

#Region "Métodos Públicos de Panel Degradado"

    Public Sub PaintingSuspend()
        If Me.Controls Is Nothing = False Then
            For Each C As Control In Me.Controls
                _paintingsuspend(C)
            Next
        End If

        _paintingsuspend(Me)
    End Sub

    Public Sub PaintingResume()
        _PaintingResume(Me)
        If Me.Controls Is Nothing = False Then
            For Each C As Control In Me.Controls
                _PaintingResume(C)
            Next
        End If

    End Sub
#End Region


#Region "Privados"
    Private Sub CalcularRectangulos()
        If mTamanyoBorde = 0 Then
            RectDegrad = Me.ClientRectangle
            Return
        End If
        Dim TB2 As Integer = mTamanyoBorde \ 2
        Dim TB2inc As Integer = TB2
        If TB2 * 2 <> mTamanyoBorde Then TB2inc += 1
        RectBorde = Rectangle.FromLTRB(TB2, TB2, Me.Width - TB2inc, Me.Height - TB2inc)
        RectDegrad = Rectangle.FromLTRB(mTamanyoBorde, mTamanyoBorde, Me.Width - mTamanyoBorde,
      Me.Height - mTamanyoBorde)
    End Sub

    ''' <summary>
    ''' suspende el repinte del User Control
    ''' para evitarlo.. el trozo de código del VB6:
    '''   Call SendMessage(hWnd, WM_SETREDRAW, False, ByVal 0&amp;)
    ''' </summary>
    ''' <param name="C">Control cuyo repinte se suspende</param>
    Private Sub _PaintingSuspend(ByVal C As Control)
        ' Saco el hndl del control, para trabajar con él a nivel de Windows directamente
        Dim m As System.Windows.Forms.Message
        ' Envío al control el mensaje de Windows para que no se repinte.. SendMessage..
        m = System.Windows.Forms.Message.Create(C.Handle, WM_SETREDRAW, System.IntPtr.Zero, System.IntPtr.Zero)
        Dim nativeWindow As System.Windows.Forms.NativeWindow
        nativeWindow = System.Windows.Forms.NativeWindow.FromHandle(C.Handle)
        nativeWindow.DefWndProc(m)
    End Sub

    ''' <summary>
    ''' ordena el repinte del User Control
    ''' para avisarle es el trozo de código del VB6:
    '''   Call SendMessage(hWnd, WM_SETREDRAW, True, ByVal 0&amp;)
    ''' </summary>
    ''' <param name="c">Control cuyo repinte se reanuda</param>
    Public Sub _PaintingResume(ByVal c As Control)
        Dim wParam As New System.IntPtr(1)
        ' Saco el hndl del control, para trabajar con él a nivel de Windows directamente
        Dim m As System.Windows.Forms.Message
        ' Envío al control el mensaje de Windows para que se vuelva a repintar.. SendMessage..
        m = System.Windows.Forms.Message.Create(c.Handle, WM_SETREDRAW,
      wParam, System.IntPtr.Zero)
        Dim nativeWindow As System.Windows.Forms.NativeWindow
        nativeWindow = System.Windows.Forms.NativeWindow.FromHandle(c.Handle)
        nativeWindow.DefWndProc(m)
        ' Invalida el control para resaltarlo que puede ser repintado
        c.Invalidate()
    End Sub
#End Region

End Class
